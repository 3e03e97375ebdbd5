''' <summary>
''' A combo box item that shows its text and carries a numeric key, as fillDropList adds them.
''' </summary>
Public Class keyValuePair

    Private cText As String = ""
    Private cKey As Integer = 0

    Public Sub New()

    End Sub

    Public Sub New(ByVal inptText As String, ByVal inptKey As Integer)
        cText = inptText
        cKey = inptKey
    End Sub

    Public Function getKey() As Integer
        Return cKey
    End Function

    Public Overrides Function ToString() As String
        Return cText
    End Function

End Class
