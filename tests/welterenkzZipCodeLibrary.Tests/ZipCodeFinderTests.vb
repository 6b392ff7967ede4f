'-------------------------------------------------------------------------------
' ZipCodeFinder のテスト (Shift_JIS のサンプルファイル data/KEN_ALL_SAMPLE.CSV を使う)
'-------------------------------------------------------------------------------
Public Class ZipCodeFinderTests

    ''' <summary>
    ''' The sample CSV is resolved against the test binaries' folder, so the tests do not depend on
    ''' the current working directory.
    ''' </summary>
    Private ReadOnly samplePath As String = IO.Path.Combine(AppContext.BaseDirectory, "KEN_ALL_SAMPLE.CSV")

    ''' <summary>
    ''' Each test builds and loads its own finder, so no state carries over between tests.
    ''' </summary>
    Private Function LoadedFinder() As ZipCodeFinder
        Dim finder As New ZipCodeFinder()
        finder.Load(samplePath)
        Return finder
    End Function

    ''' <summary>
    ''' Keeps the row order of the result, so assertions check both which zip codes matched and the
    ''' order Find returned them in.
    ''' </summary>
    Private Shared Function ZipCodes(table As ZipCodeDataSet.ZipCodeDataTable) As String()
        Return table.Cast(Of ZipCodeDataSet.ZipCodeRow)().Select(Function(r) r.郵便番号).ToArray()
    End Function

    <Fact>
    Public Sub Load_FillsZipCodeAndKenTablesAndRecordsFileDate()
        Dim finder = LoadedFinder()

        Assert.True(finder.IsLoaded)
        ' The update date is the CSV file's last write time, not a value read from the file's
        ' contents.
        Assert.Equal(IO.File.GetLastWriteTime(samplePath), finder.ZipDataUpdDate)
        Assert.Equal(6, finder.ZipCodeDataSetFull.ZipCode.Count)
        Dim row = finder.ZipCodeDataSetFull.ZipCode.Select("郵便番号='9800811'").Cast(Of ZipCodeDataSet.ZipCodeRow)().Single()
        Assert.Equal("宮城県仙台市青葉区一番町", row.住所)
        Assert.Equal("ﾐﾔｷﾞｹﾝｾﾝﾀﾞｲｼｱｵﾊﾞｸｲﾁﾊﾞﾝﾁｮｳ", row.住所カナ)
        ' The old zip code keeps its padding: three digits plus two trailing spaces, exactly as
        ' read.
        Assert.Equal("980  ", row.旧郵便番号)

        ' 全国地方公共団体コード順に 1, 2, 3, ... (ファイルの行順ではない)
        Dim ken = finder.ZipCodeDataSetFull.Ken
        Assert.Equal({1, 2, 3, 4}, ken.Cast(Of ZipCodeDataSet.KenRow)().Select(Function(k) k.都道府県コード).ToArray())
        Assert.Equal({"北海道", "宮城県", "東京都", "神奈川県"}, ken.Cast(Of ZipCodeDataSet.KenRow)().Select(Function(k) k.都道府県名).ToArray())
        Assert.Equal("ﾎｯｶｲﾄﾞｳ", ken(0).都道府県名カナ)
    End Sub

    ''' <summary>
    ''' Expected is a comma-joined list of zip codes and an empty string means no match. Before
    ''' matches a prefix ("980" gives 9800000 and 9800811), After matches a suffix, and BeforeAfter
    ''' matches a substring. Equal with "仙台市青葉区一番町" finds nothing because the stored address begins
    ''' with "宮城県". AddressKanjiKana matches the kanji address followed directly by its kana.
    ''' </summary>
    <Theory>
    <InlineData(ZipCodeFinder.enmFindTarget.ZipCode, ZipCodeFinder.enmFuzzyType.Equal, "9800811", "9800811")>
    <InlineData(ZipCodeFinder.enmFindTarget.ZipCode, ZipCodeFinder.enmFuzzyType.Before, "980", "9800000,9800811")>
    <InlineData(ZipCodeFinder.enmFindTarget.Address, ZipCodeFinder.enmFuzzyType.After, "以下に掲載がない場合", "0600000,9800000")>
    <InlineData(ZipCodeFinder.enmFindTarget.Address, ZipCodeFinder.enmFuzzyType.BeforeAfter, "青葉", "2270062,9800000,9800811")>
    <InlineData(ZipCodeFinder.enmFindTarget.Address, ZipCodeFinder.enmFuzzyType.Equal, "仙台市青葉区一番町", "")>
    <InlineData(ZipCodeFinder.enmFindTarget.AddressKana, ZipCodeFinder.enmFuzzyType.Before, "ﾎｯｶｲﾄﾞｳ", "0600000,0640941")>
    <InlineData(ZipCodeFinder.enmFindTarget.AddressKanjiKana, ZipCodeFinder.enmFuzzyType.Equal, "東京都千代田区千代田ﾄｳｷｮｳﾄﾁﾖﾀﾞｸﾁﾖﾀﾞ", "1000001")>
    <InlineData(ZipCodeFinder.enmFindTarget.AddressKanjiKana, ZipCodeFinder.enmFuzzyType.BeforeAfter, "青葉台ｶﾅｶﾞﾜ", "2270062")>
    Public Sub Find_MatchesTargetByFuzzyTypeSortedByZipCode(target As ZipCodeFinder.enmFindTarget, fuzzyType As ZipCodeFinder.enmFuzzyType,
                                                          condition As String, expected As String)
        ' This uses the overload without a prefecture argument.
        Dim result = LoadedFinder().Find(target, condition, fuzzyType)

        ' RemoveEmptyEntries turns the empty expected string into an empty array for the no-match
        ' case.
        Assert.Equal(expected.Split(","c, StringSplitOptions.RemoveEmptyEntries), ZipCodes(result))
    End Sub

    <Fact>
    Public Sub FindWithKen_KeepsOnlyThatPrefecture()
        ' This is the same search as the BeforeAfter "青葉" case, but limiting it to 宮城県 drops
        ' 2270062.
        Dim result = LoadedFinder().Find("宮城県", ZipCodeFinder.enmFindTarget.Address, "青葉", ZipCodeFinder.enmFuzzyType.BeforeAfter)

        Assert.Equal({"9800000", "9800811"}, ZipCodes(result))
    End Sub

    <Fact>
    Public Sub GetKenDataTable_BlankRowComesFirstOnlyInTheCopy()
        Dim finder = LoadedFinder()

        ' The blank row has code -1 and comes before the four real prefectures, giving five rows.
        Dim withBlank = finder.GetKenDataTable(True, "(全国)")
        Assert.Equal(5, withBlank.Count)
        Assert.Equal(-1, withBlank(0).都道府県コード)
        Assert.Equal("(全国)", withBlank(0).都道府県名)
        Assert.Equal(1, withBlank(1).都道府県コード)

        Dim withoutBlank = finder.GetKenDataTable(False)
        Assert.Equal({1, 2, 3, 4}, withoutBlank.Cast(Of ZipCodeDataSet.KenRow)().Select(Function(k) k.都道府県コード).ToArray())
        ' The loaded Ken table still has four rows, so the blank row exists only in the returned
        ' table.
        Assert.Equal(4, finder.ZipCodeDataSetFull.Ken.Count)
    End Sub

    <Fact>
    Public Sub Load_MissingFileThrowsZipCodeFinderExceptionAndLeavesFinderUnloaded()
        ' 先に読み込みが成功していても、失敗した Load の後の Find は途中のデータを検索しない
        Dim finder = LoadedFinder()

        ' A failed Load clears IsLoaded even after an earlier successful load.
        Assert.Throws(Of ZipCodeFinderException)(Sub() finder.Load(IO.Path.Combine(AppContext.BaseDirectory, "NO_SUCH_FILE.CSV")))
        Assert.False(finder.IsLoaded)
        Assert.Throws(Of ZipCodeFinderException)(
            Function() finder.Find(ZipCodeFinder.enmFindTarget.ZipCode, "980", ZipCodeFinder.enmFuzzyType.Before))
    End Sub

    <Fact>
    Public Sub Find_BeforeLoadThrowsZipCodeFinderException()
        ' Searching a finder that was never loaded throws instead of returning an empty table.
        Assert.Throws(Of ZipCodeFinderException)(
            Function() New ZipCodeFinder().Find(ZipCodeFinder.enmFindTarget.ZipCode, "980", ZipCodeFinder.enmFuzzyType.Before))
    End Sub

    <Fact>
    Public Sub Find_ApostropheInConditionOrKenIsTakenLiterally()
        Dim finder = LoadedFinder()

        ' The apostrophe is part of the searched text, so no address equals it and the result is
        ' empty. The second call checks the same for the prefecture argument.
        Assert.Empty(finder.Find(ZipCodeFinder.enmFindTarget.Address, "' OR 住所 like '%", ZipCodeFinder.enmFuzzyType.Equal))
        Assert.Empty(finder.Find("' OR 都道府県名 like '%", ZipCodeFinder.enmFindTarget.Address, "青葉", ZipCodeFinder.enmFuzzyType.BeforeAfter))
    End Sub

End Class
