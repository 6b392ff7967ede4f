'-------------------------------------------------------------------------------
' 使用例: ファイル 検索対象 あいまい検索条件 条件 [都道府県名]
'   例) data/KEN_ALL_SAMPLE.CSV Address BeforeAfter 青葉
'-------------------------------------------------------------------------------
Module Program

    Sub Main(args As String())

        Dim finder As New ZipCodeFinder()
        finder.Load(args(0))

        ' args(1) and args(2) must be exact member names such as Address and BeforeAfter, or
        ' Enum.Parse throws.
        Dim target = CType([Enum].Parse(GetType(ZipCodeFinder.enmFindTarget), args(1)), ZipCodeFinder.enmFindTarget)
        Dim fuzzyType = CType([Enum].Parse(GetType(ZipCodeFinder.enmFuzzyType), args(2)), ZipCodeFinder.enmFuzzyType)
        ' The prefecture filter is optional, and without a fifth argument an empty string is
        ' passed.
        Dim ken As String = If(args.Length > 4, args(4), "")

        For Each row As ZipCodeDataSet.ZipCodeRow In finder.Find(ken, target, args(3), fuzzyType)
            Console.WriteLine(row.郵便番号 & " " & row.住所)
        Next

        ' The list starts with an extra "(全国)" row before the real prefectures.
        For Each kenRow As ZipCodeDataSet.KenRow In finder.GetKenDataTable(True, "(全国)")
            Console.WriteLine(kenRow.都道府県コード & " " & kenRow.都道府県名)
        Next

    End Sub

End Module
