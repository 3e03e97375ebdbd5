Imports System.IO
Public Class registerForm

  ''' <summary>
  ''' Fills the path box with the chosen license file; a cancelled dialog empties it, and
  ''' ReadSetupFile later opens whatever path the box holds.
  ''' </summary>
  Private Sub browseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browseButton.Click
    OpenFileDialog1.Filter = "(License File)|License.txt"
    OpenFileDialog1.FileName = "license.txt"

    If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

      fileTextBox.Text = OpenFileDialog1.FileName

    Else
      fileTextBox.Text = ""

    End If
  End Sub

  Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
    Me.Close()

  End Sub

  ''' <summary>
  ''' Decodes the setup line and splits it on "^" into fields a(0) to a(16). A line with fewer than
  ''' 10 fields stops in the loop before anything is written. One with fewer than 17 stops partway
  ''' through the writes.
  ''' </summary>
  Private Sub updateRegistry()
    Dim reg As New tordaRio.myRegistry

    Dim s As String

    reg.createIntuitiveKey()
    reg.cAppName = "briterio"
    reg.createAppKey()
    s = ReadSetupFile()

    Dim a() As String = s.Split("^"c)

    Dim cF As New tordaRio.commonFunctions

    ' Only fields 1 to 9 go through encrypt64; fields 10 to 16 are stored exactly as decoded, and
    ' a(0) is never written.
    For i As Integer = 1 To 9 'The first Record is ActivationCode...Do not Encrypt it
      a(i) = cF.encrypt64(a(i))
    Next

    reg.WriteValues("ftpLocalDir", "")
    reg.WriteValues("companyName", a(1))
    reg.WriteValues("companyEmail", a(2))
    reg.WriteValues("companyAddress1", a(3))
    reg.WriteValues("companyAddress2", a(4))
    reg.WriteValues("companyCity", a(5))
    reg.WriteValues("companyPhone", a(6))
    reg.WriteValues("companyMobile", a(7))
    reg.WriteValues("adminPwd", a(8))
    reg.WriteValues("dbPwd", a(9))
    reg.WriteValues("ftpHost", a(10)) ' FTP Host
    reg.WriteValues("ftpUID", a(11)) 'FTP UID
    reg.WriteValues("ftpPwd", a(12)) 'FTP Password
    reg.WriteValues("ftpRemoteDir", a(13)) 'FTP remote directory
    reg.WriteValues("ftpDBPath", a(14)) 'FTP Databasepath
    reg.WriteValues("emailHost", a(15))
    reg.WriteValues("emailPwd", a(16))

    ' The checkbox state is stored as the text "1" or "0".
    If dbCheckBox.Checked Then
      reg.WriteValues("dbLocal", "1")
    Else
      reg.WriteValues("dbLocal", "0")
    End If

    ' Chr(13) puts the restart request on its own line.
    MsgBox("Setup Completed Successfully....." & Chr(13) & "Please close Application and restart it for changes to take effect", MsgBoxStyle.Exclamation, "Client Registration")

    reg.Close()
    Me.Close()
  End Sub

  ''' <summary>
  ''' Only the first line of the file is read and decoded; FileMode.Open raises an exception if the
  ''' path is empty or the file does not exist.
  ''' </summary>
  Private Function ReadSetupFile() As String
    Dim cF As New tordaRio.commonFunctions
    Dim fP As New System.IO.FileStream(fileTextBox.Text, FileMode.Open)
    Dim sR As New System.IO.StreamReader(fP)
    Dim s As String = sR.ReadLine()
    sR.Close()
    Return cF.decrypt64(s)
  End Function

  Private Sub registerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles registerButton.Click
    updateRegistry()
  End Sub

  Private Sub registerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub
End Class
