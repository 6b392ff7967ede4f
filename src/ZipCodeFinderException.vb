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

    Public Sub New(ByVal message As String)

        MyBase.New(message)

    End Sub

    Public Sub New(ByVal message As String, ByVal innerException As Exception)

        MyBase.New(message, innerException)

    End Sub

End Class
