''' <summary>
''' Uploads the database file named by the registry's ftpDBPath into ftpRemoteDir on the FTP
''' server. Set cAppName before showing the form.
''' </summary>
Public Class ftpFiles
    Public cAppName As String

    Private Sub uploadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uploadButton.Click
        Dim r As New tordaRio.myRegistry
        Dim ftpSettings As New intuitiveComponents.FtpSettings
        Dim cf As tordaRio.FTPclient
        Dim tmp() As String

        ftpSettings.Port = 21
        r.cAppName = cAppName
        ftpSettings.Host = r.ReadValueString("ftpHost")
        ftpSettings.Username = r.ReadValueString("ftpUID")
        ftpSettings.Password = r.ReadValueString("ftpPwd")
        ftpSettings.TargetFolder = r.ReadValueString("ftpRemoteDir")
        ftpSettings.SourceFile = r.ReadValueString("ftpDBPath")
        r.Close()

        ' The remote file takes the last segment of the local path as its name.
        tmp = ftpSettings.SourceFile.Split("\"c)
        cf = New tordaRio.FTPclient(ftpSettings.Host, ftpSettings.Username, ftpSettings.Password)
        Try
            cf.Upload(ftpSettings.SourceFile, ftpSettings.TargetFolder & tmp(tmp.Length - 1))
        Catch ex As Exception
            MsgBox("Internet not connected... ", vbCritical, "Connection Error")
            Exit Sub
        End Try

        MsgBox("Upload Completed..........", MsgBoxStyle.Information, "File Upload Status")
    End Sub

    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Close()
    End Sub
End Class
