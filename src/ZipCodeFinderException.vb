Option Explicit On
Option Strict On

'-------------------------------------------------------------------------------
' 郵便番号検索クラス例外クラス
'-------------------------------------------------------------------------------
''' <summary>
''' Thrown when loading fails or Find runs before a successful Load.
''' </summary>
Public Class ZipCodeFinderException
    Inherits Exception

    Public Sub New(ByVal messaege As String)

        MyBase.New(messaege)

    End Sub

    Public Sub New(ByVal messaege As String, ByVal innterException As Exception)

        MyBase.New(messaege, innterException)

    End Sub

End Class
