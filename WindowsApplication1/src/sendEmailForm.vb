' Prepares and sends one email with a student's zip archive attached. On load it lists sender
' contacts, builds the subject from the student's name, and splits the college's five contact
' emails into the To and CC boxes. Picking a sender looks up that contact's address into
' emailFromLabel. Sending reads the host and password from the registry, sends over SMTP, reports
' the outcome and closes the form. studentID and collegeID must be set before the form loads,
' because Load queries with them.
Imports System.Net.Mail
Imports tordaRio
Public Class sendEmailForm
    Public studentID As Integer
    Public collegeID As Integer
    Private Sub sendEmailForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'populate previous information
        ToolStripStatusLabel1.Text = ""
        Dim Rs As String
        Dim myDB As myDBClass
        Dim email() As String
        myDB = New myDBClass("briterio")
        myDB.fillDropList("select contactName from contacts", fromCombo)

        ' The result is split on '*' below and indexed 0 to 4, so it must yield at least five
        ' pieces or Load throws.
        Rs = myDB.getSingleRow("select contactemail1,contactEmail2,contactEmail3,contactEmail4,contactEmail5 from collegemaster where id=" & collegeID)
        subjectTextBox.Text = "Please find attached Documents for " & myDB.getStringFld("select studentName from studentInfo where id=" & studentID)

        myDB.close()
        attachLabel.Text = studentID & ".zip"
        email = Rs.Split("*"c)
        ' The first address always goes to To, even when blank. The other non-blank ones are
        ' appended to CC, each followed by ';'. For example, pieces "a@x","","c@y","","" give To
        ' "a@x" and CC "c@y;".
        ToTextBox.Text = email(0)
        If email(0).Trim.Length <> 0 Then ToTextBox.Text = email(0)
        If email(1).Trim.Length <> 0 Then ccTextBox.Text &= email(1) & ";"
        If email(2).Trim.Length <> 0 Then ccTextBox.Text &= email(2) & ";"
        If email(3).Trim.Length <> 0 Then ccTextBox.Text &= email(3) & ";"
        If email(4).Trim.Length <> 0 Then ccTextBox.Text &= email(4) & ";"

    End Sub
    Private Sub sendEmailButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sendEmailButton.Click
        ToolStripStatusLabel1.Text = "Sending Email Please Wait......"
        Dim fileName As String
        Dim errFlag As Boolean = False
        Dim errMsg As String = ""
        Dim myReg As New myRegistry
        myReg.cAppName = "briterio"
        Dim fromMail As String = emailFromLabel.Text
        Dim host As String = myReg.ReadValueString("emailHost")
        Dim password As String = myReg.ReadValueString("emailPwd")

        Try

            'Define the message and setting address properties
            Dim message As New System.Net.Mail.MailMessage()

            ' This path matches the name shown in attachLabel. A missing file makes the Attachment
            ' constructor throw, which the Catch below reports.
            fileName = My.Application.Info.DirectoryPath & "\Images\" & studentID & ".zip"

            Dim attachment As System.Net.Mail.Attachment = New System.Net.Mail.Attachment(fileName)
            message.Attachments.Add(attachment)
            message.To.Add(ToTextBox.Text)
            Dim copy() As String = ccTextBox.Text.Split(";"c)
            ' Empty pieces, such as the text after the final ';', are skipped, so a hand-typed
            ' CC address without a trailing ';' is kept.
            For ij As Integer = 0 To copy.Length - 1
                If copy(ij).Trim <> "" Then message.CC.Add(copy(ij)) 'one address at a time.
            Next
            ' Uses the address that fromCombo_SelectedIndexChanged put into emailFromLabel, with
            ' the chosen contact name as the display name.
            message.From = New System.Net.Mail.MailAddress(fromMail, fromCombo.Text)
            message.Subject = subjectTextBox.Text
            message.Body = msgTextBox.Text
            message.Priority = System.Net.Mail.MailPriority.High
            message.IsBodyHtml = True

            'Setup an instance of the SMTPClient
            Dim smtp As New System.Net.Mail.SmtpClient

            '/ set mail host or the servers address
            smtp.Host = host
            smtp.UseDefaultCredentials = False
            ' The timeout is in milliseconds, so 400000 gives 400 seconds.
            smtp.Timeout = 400000
            ' The sender's address is the login on the mail server.
            smtp.Credentials = New System.Net.NetworkCredential(fromMail, password)
            smtp.Port = 25
            smtp.Send(message)

        Catch err As Exception
            ' Any exception from building or sending the message ends up here and is shown below.
            errMsg = "Error : " & err.Message
            errFlag = True
        End Try

        If errFlag Then
            ToolStripStatusLabel1.Text = "Error Occured"
            MsgBox(errMsg, MsgBoxStyle.Critical, "Mail Error")
        Else
            ToolStripStatusLabel1.Text = "Done"
            MsgBox("Email was sent Successfully.....", MsgBoxStyle.Exclamation, "Email Notification")
        End If
        ' The form closes after failure as well as success, so a retry needs the form opened
        ' again.
        Me.Close()
    End Sub

    Private Sub closeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Close()
    End Sub

    Private Sub fromCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fromCombo.SelectedIndexChanged
        Dim myDB As myDBClass
        myDB = New myDBClass("briterio")
        ' Doubling single quotes keeps a name such as O'Neil inside the SQL string literal.
        emailFromLabel.Text = myDB.getStringFld("select contactEmail from contacts where contactName='" & fromCombo.Text.Replace("'", "''") & "'")
        myDB.close()
    End Sub
End Class
