Namespace Global.intuitiveComponents

    ''' <summary>
    ''' The FTP server, login and paths that the update and database transfers use.
    ''' </summary>
    Public Class FtpSettings
        Public Property Host As String
        Public Property Username As String
        Public Property Password As String
        Public Property Port As Integer
        Public Property TargetFolder As String
        Public Property SourceFile As String
    End Class

End Namespace
