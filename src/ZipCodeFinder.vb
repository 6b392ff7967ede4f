' Loads a comma-separated postal code file into a typed ZipCodeDataSet, adds combined address
' columns and a derived prefecture table, and answers filtered searches over that data. Load must
' succeed before Find will run. Load rebuilds the dataset, records the file's timestamp, and only
' then marks IsLoaded. Find builds a DataTable filter from the target column, the match mode and
' an optional prefecture, passing values through EscapeFilterValue, and copies the matches into a
' new table. GetKenDataTable returns a copy of the prefecture table, optionally headed by a
' placeholder row.
Option Explicit On
Option Strict On

Imports System.IO

'-------------------------------------------------------------------------------
' 郵便番号検索クラス
'-------------------------------------------------------------------------------
Public Class ZipCodeFinder

    '■ 列挙体

    ' 検索対象
    Public Enum enmFindTarget
        ZipCode             '郵便番号
        Address             '住所
        AddressKana         'カナ住所
        AddressKanjiKana    '漢字＋カナ住所
    End Enum

    ' あいまい検索条件
    Public Enum enmFuzzyType
        Equal               '完全一致
        Before              '前方一致
        After               '後方一致
        BeforeAfter         '前後一致
    End Enum

    '■ 列挙体

    '■ フィールド

    Private mdtZipDataUpdDate As DateTime                   '郵便番号データ更新日時
    ''' <summary>
    ''' Becomes True only at the end of a Load that succeeded; Find checks it before searching.
    ''' </summary>
    Private mblnIsLoaded As Boolean                         '読み込み完了フラグ
    Private mdsZipCodeDataSetFull As ZipCodeDataSet         '郵便番号DataSet

    '■ フィールド

    '■ プロパティ

    Public Property ZipDataUpdDate As DateTime
        Set(value As DateTime)
            mdtZipDataUpdDate = value
        End Set
        Get
            Return mdtZipDataUpdDate
        End Get
    End Property

    Public ReadOnly Property IsLoaded As Boolean
        Get
            Return mblnIsLoaded
        End Get
    End Property

    Public ReadOnly Property ZipCodeDataSetFull As ZipCodeDataSet
        Get
            Return mdsZipCodeDataSetFull
        End Get
    End Property

    '■ プロパティ

    '■ メソッド

    ' コンストラクタ
    Public Sub New()

        Me.mblnIsLoaded = False

    End Sub

    ' データセットに郵便番号データをロードする
    Public Sub Load(ByVal filePath As String)

        Try

            ' Cleared first, so a load that fails midway leaves Find refusing to run rather than
            ' searching the partial data.
            mblnIsLoaded = False
            mdsZipCodeDataSetFull = New ZipCodeDataSet()

            Dim fi As New IO.FileInfo(filePath)

            ' Holds the data file's last write time, not the time the load ran.
            ZipDataUpdDate = fi.LastWriteTime

            ' Code page 932 is Shift_JIS, so the file is read as Shift_JIS text; .NET serves it
            ' only through the code-pages provider.
            System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)
            Using sr As New StreamReader(filePath, System.Text.Encoding.GetEncoding(932))

                While (Not sr.EndOfStream)

                    Dim line As String = sr.ReadLine()
                    Dim data() As String = line.Split(","c)
                    Dim zcRow As ZipCodeDataSet.ZipCodeRow = mdsZipCodeDataSetFull.ZipCode.NewZipCodeRow

                    For i As Integer = 0 To data.Length - 1

                        ' Fields go into columns by position, with surrounding double quotes
                        ' removed. A line with more fields than the table has columns throws, and
                        ' the catch below wraps that error.
                        zcRow(i) = data(i).Trim(""""c)

                    Next

                    ' Concatenated without separators. For example, prefecture "A", city "B" and
                    ' town "C" give "ABC", so a prefix search on the address can start at the
                    ' prefecture.
                    zcRow.住所カナ = zcRow.都道府県名カナ & zcRow.市区町村名カナ & zcRow.町域名カナ
                    zcRow.住所 = zcRow.都道府県名 & zcRow.市区町村名 & zcRow.町域名
                    mdsZipCodeDataSetFull.ZipCode.Rows.Add(zcRow)

                End While

            End Using

            Dim kenCode As Integer = 1

            ' Rows are walked in local government code order. Each prefecture name gets the next
            ' number the first time it is seen: the first name met is 1, the next new name is 2,
            ' and so on.
            For Each r As ZipCodeDataSet.ZipCodeRow In mdsZipCodeDataSetFull.ZipCode.Select("", "全国地方公共団体コード")

                Dim kenRows() As ZipCodeDataSet.KenRow = CType(mdsZipCodeDataSetFull.Ken.Select("都道府県名='" & r.都道府県名 & "'"), ZipCodeDataSet.KenRow())

                If kenRows.Length = 0 Then
                    Dim kenRow As ZipCodeDataSet.KenRow = mdsZipCodeDataSetFull.Ken.NewKenRow
                    kenRow.都道府県コード = kenCode
                    kenCode += 1
                    kenRow.都道府県名 = r.都道府県名
                    kenRow.都道府県名カナ = r.都道府県名カナ
                    mdsZipCodeDataSetFull.Ken.AddKenRow(kenRow)
                End If

            Next

            ' Set only after both tables are filled, so a failed load leaves Find refusing to run.
            mblnIsLoaded = True

        Catch ex As Exception

            ' Every failure, including file and parse errors, surfaces as ZipCodeFinderException,
            ' with the cause kept as the inner exception.
            Throw New ZipCodeFinderException(ex.Message, ex)

        End Try

    End Sub

    ' 郵便番号等を検索し、結果を返す
    Public Function Find(ByVal target As enmFindTarget, ByVal condition As String,
                         ByVal fuzzyType As enmFuzzyType) As ZipCodeDataSet.ZipCodeDataTable

        ' An empty prefecture skips the prefecture condition in the overload below.
        Return Find("", target, condition, fuzzyType)

    End Function

    ' 郵便番号等を検索し、結果を返す
    Public Function Find(ByVal ken As String, ByVal target As enmFindTarget, ByVal condition As String,
                         ByVal fuzzyType As enmFuzzyType) As ZipCodeDataSet.ZipCodeDataTable

        If IsLoaded = False Then

            Throw New ZipCodeFinderException("郵便番号データがロードされていません。")

        End If

        Dim filter As String = ""
        Dim zipCodeTable As New ZipCodeDataSet.ZipCodeDataTable

        '検索対象
        Select Case target
            Case enmFindTarget.ZipCode : filter = "郵便番号"
            Case enmFindTarget.Address : filter = "住所"
            Case enmFindTarget.AddressKana : filter = "住所カナ"
            ' A DataColumn expression with + joins the two strings, so the condition is matched
            ' against the kanji address followed directly by the kana address.
            Case enmFindTarget.AddressKanjiKana : filter = "住所+住所カナ"
        End Select

        'あいまい検索条件
        Select Case fuzzyType
            ' Example: target Address, mode Before, condition "ABC" give "住所 like 'ABC%'"; a
            ' prefecture argument then appends " AND 都道府県名='…'".
            Case enmFuzzyType.Equal : filter += "='" & EscapeFilterValue(condition) & "'"
            Case enmFuzzyType.Before : filter += " like '" & EscapeFilterValue(condition) & "%'"
            Case enmFuzzyType.After : filter += " like '%" & EscapeFilterValue(condition) & "'"
            Case enmFuzzyType.BeforeAfter : filter += " like '%" & EscapeFilterValue(condition) & "%'"
        End Select

        '都道府県フィルタリング
        If ken <> "" Then
            filter += " AND 都道府県名='" & EscapeFilterValue(ken) & "'"
        End If

        '検索実行
        For Each zcRow As ZipCodeDataSet.ZipCodeRow In mdsZipCodeDataSetFull.ZipCode.Select(filter, "郵便番号")

            ' ImportRow copies each row, so callers can change the result without touching the
            ' loaded data.
            zipCodeTable.ImportRow(zcRow)

        Next

        Return zipCodeTable

    End Function

    ' 都道府県コードのためのDataTableを返す
    Public Function GetKenDataTable(ByVal blnBlankRow As Boolean, Optional ByVal strBlankKenName As String = "") As ZipCodeDataSet.KenDataTable

        ' Needs a prior Load, since the dataset is created there. The copy means the inserted
        ' blank row never reaches the shared table.
        Dim kenDataTable As ZipCodeDataSet.KenDataTable = CType(mdsZipCodeDataSetFull.Ken.Copy, ZipCodeDataSet.KenDataTable)

        If blnBlankRow Then
            Dim kenRow As ZipCodeDataSet.KenRow = kenDataTable.NewKenRow
            ' A code of -1 marks the placeholder, because Load numbers real prefectures from 1.
            kenRow.都道府県コード = -1
            kenRow.都道府県名 = strBlankKenName
            kenRow.都道府県名カナ = ""
            kenDataTable.Rows.InsertAt(kenRow, 0)
        End If

        Return kenDataTable

    End Function

    ' フィルタ式の文字列値をエスケープする
    Private Shared Function EscapeFilterValue(ByVal value As String) As String

        ' Nothing becomes the empty string, so an Equal search then matches empty values.
        If value Is Nothing Then
            Return ""
        End If

        ' Doubling single quotes keeps the value inside its quoted filter literal; for example,
        ' "O'x" becomes "O''x".
        Return value.Replace("'", "''")

    End Function

    '■ メソッド

End Class
