''' <summary>
''' The main window: on load it decides between a licensed run and a counted trial using the
''' registry, ends the program when the trial runs out, shows the login dialog for licensed installs
''' and hides admin-only menu items. Most handlers only open other forms, and often a toolbar button
''' and a menu item open the same one. Two handlers read FTP settings from the registry and download
''' either a version file, to compare with the running assembly's version, or the database file onto
''' its configured local path. userTypeLabel.Text carries the user type from validateSoftware to
''' verifyAdmin and the menu setup.
''' </summary>
Public Class mainForm

    ''' <summary>
    ''' validateSoftware must run first: it may end the program, and it sets or reads userTypeLabel,
    ''' which verifyAdmin then checks.
    ''' </summary>
    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call validateSoftware()

        ' validateSoftware hides the register item for licensed installs, so this shows it again
        ' only when the label reads "admin".
        If Me.verifyAdmin Then
            RegisterToolStripMenuItem.Visible = True
        End If


    End Sub

    Private Function verifyAdmin() As Boolean

        If userTypeLabel.Text = "admin" Then
            Return True
        Else
            Return False
        End If


    End Function


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub StudentInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentInformationToolStripMenuItem.Click


        ' Entry forms open modeless through their default instances, so the main window stays
        ' usable while they are open.
        studentInfo.Show()

    End Sub

    Private Sub StudentControlCenterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentControlCenterToolStripMenuItem1.Click

        StudentControlCenter.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox.Show()

    End Sub

    Private Sub CountryListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryListToolStripMenuItem.Click

        CountryMasterEntry.Show()

    End Sub

    Private Sub AgentMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgentMasterToolStripMenuItem.Click

        AgentMasterentry.Show()

    End Sub

    Private Sub StateListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StateListToolStripMenuItem.Click

        CountryStateEntry.Show()

    End Sub

    Private Sub UniversityEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniversityEntryToolStripMenuItem.Click

        StateCollegeEntry.Show()

    End Sub

    Private Sub exitAppButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitAppButton.Click
        Me.Close()
    End Sub

    Private Sub studentInfoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentInfoButton.Click

        studentInfo.Show()
    End Sub

    Private Sub StudentCCButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentCCButton.Click

        StudentControlCenter.Show()
    End Sub

    Private Sub CheckForUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdateToolStripMenuItem.Click

        Dim r As tordaRio.myRegistry
        Dim ftpSettings As intuitiveComponents.FtpSettings
        Dim cf As tordaRio.FTPclient
        Dim rd As System.IO.StreamReader
        ftpSettings = New intuitiveComponents.FtpSettings
        Dim cVersion As String
        ftpSettings.Port = 21

        r = New tordaRio.myRegistry
        r.cAppName = "briterio"
        ' cAppName is set before the reads so that each value comes from the application's own
        ' registry key.
        ftpSettings.Host = r.ReadValueString("ftpHost")
        ftpSettings.Username = r.ReadValueString("ftpUID")
        ftpSettings.Password = r.ReadValueString("ftpPwd")
        ftpSettings.TargetFolder = r.ReadValueString("ftpRemoteDir")
        r.Close()

        cf = New tordaRio.FTPclient(ftpSettings.Host, ftpSettings.Username, ftpSettings.Password)


        ' Any exception from the download, not only a network failure, is reported as no
        ' connection and ends the check.
        Try
            ' The folder value is joined directly to the file name, so it needs its own trailing
            ' separator: "/app/" gives "/app/version.txt".
            cf.Download(ftpSettings.TargetFolder & "version.txt", "version.txt", True)
        Catch ex As Exception
            MsgBox("Internet not connected... ", vbCritical, "Connection Error")
            Exit Sub
        End Try
        rd = New System.IO.StreamReader("version.txt")
        ' Only the first line of the downloaded file is used as the published version.
        cVersion = rd.ReadLine()
        rd.Close()

        Dim newVersion As Version = Nothing
        Dim isCurrent As Boolean
        If Version.TryParse(cVersion, newVersion) Then
            isCurrent = newVersion <= My.Application.Info.Version
        Else
            isCurrent = cVersion <= My.Application.Info.Version.ToString
        End If

        If isCurrent Then
            MsgBox("The Version " & My.Application.Info.Version.ToString & " Is Current..", MsgBoxStyle.Information, "Checking Version")
        Else
            MsgBox("New Version " & cVersion & " Is Available.....")
        End If

    End Sub

    Private Sub UploadDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UploadDatabaseToolStripMenuItem.Click

        ' The app name is set on the dialog before it is shown modally.
        Dim ft As New ftpFiles
        ft.cAppName = "briterio"


        ft.ShowDialog()
    End Sub
    ''' <summary>
    ''' There are three cases: no registry key (first trial run), a key with an empty companyName
    ''' (trial), or a stored company name (licensed). Both trial cases set userTypeLabel to "Demo",
    ''' which skips the login below.
    ''' </summary>
    Private Sub validateSoftware()

        Dim rg As New tordaRio.myRegistry
        rg.cAppName = "briterio"

        If rg.KeyExist("Intuitive\briterio") Then
            If rg.ReadValueString("companyName") = "" Then
                licenseLabel.Text = "abc Company"
                userTypeLabel.Text = "Demo"
                Me.ProgressBar1.Visible = True
                registerPanel.Visible = True
                ' DemoRegistry may close the form and end the process when the trial is used up.
                DemoRegistry()
            Else
                rg.Close()
                ProgressBar1.Visible = False
                registerPanel.Visible = False
                RegisterToolStripMenuItem.Visible = False
            End If
        Else
            licenseLabel.Text = "abc Company"
            userTypeLabel.Text = "Demo"
            Me.ProgressBar1.Visible = True
            DemoRegistry()
        End If

        ' For licensed installs the login dialog is modal, so the main window waits for it to
        ' close. The stored company name is passed through decrypt64 before it is shown.
        If userTypeLabel.Text <> "Demo" Then
            LoginForm.ShowDialog()
            Dim df As New tordaRio.commonFunctions
            rg.cAppName = "briterio"
            licenseLabel.Text = df.decrypt64(rg.ReadValueString("companyName"))
        End If

        ' Only the exact value "0" hides the database transfer items. Any other value leaves them
        ' as they are.
        If rg.ReadValueString("dbLocal") = "0" Then
            Me.DownloadDatabaseToolStripMenuItem.Visible = False
            Me.UploadDatabaseToolStripMenuItem.Visible = False
        End If

        ' "Demo" never equals "admin", so trial users always lose these items too.
        If userTypeLabel.Text <> "admin" Then
            disableMenuOptions()
        End If
        rg.Close()

    End Sub

    ''' <summary>
    ''' The run counter drives the trial. The first run creates the keys and stores 0. Each later
    ''' run reads the stored value, shows it on the progress bar and stores one more. The runs left
    ''' are 30 minus the value read before the increment: runs one and two both show 30, run three
    ''' shows 29, and a read value of 30 expires the product.
    ''' </summary>
    Private Sub DemoRegistry()

        Dim rg As New tordaRio.myRegistry
        Dim runtime As Integer = 0
        Dim left As Integer

        If rg.KeyExist("Intuitive\briterio") Then
            ' CInt rounds the double read from the registry to the nearest integer.
            runtime = CInt(rg.ReadValueDouble("briterio", "runtime"))
            ' Setting ProgressBar.Value above Maximum throws, so the count is clamped to Maximum.
            ProgressBar1.Value = Math.Min(runtime, ProgressBar1.Maximum)
            rg.WriteValues("runtime", CStr(runtime + 1))
        Else
            ' The parent key is created before the application key, and cAppName is set between
            ' the two calls.
            rg.createIntuitiveKey()
            rg.cAppName = "briterio"
            rg.createAppKey()
            rg.WriteValues("runtime", CStr(runtime))
        End If

        rg.Close()

        left = 30 - runtime
        If left > 0 Then
            Me.daysLeftLabel.Text = "Software will run " & CStr(left) & " more Times"
            Me.daysLeftLabel.Visible = True
        Else
            MsgBox("This Product Is Expired Please Contact Vendor for the License", MsgBoxStyle.Exclamation, "Product Trial Expired")
            ' Closing alone does not stop the rest of startup, so End terminates the process.
            Me.Close()
            ' Under Mono, Application.Run throws on a main form closed in its Load: the program
            ' ends here.
            End
        End If
    End Sub

    ''' <summary>
    ''' The items are hidden rather than disabled, so they disappear from the menus.
    ''' </summary>
    Private Sub disableMenuOptions()
        Me.DownloadDatabaseToolStripMenuItem.Visible = False
        Me.UploadDatabaseToolStripMenuItem.Visible = False
        Me.CheckForUpdateToolStripMenuItem.Visible = False

    End Sub

    Private Sub DownloadDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadDatabaseToolStripMenuItem.Click

        Dim r As tordaRio.myRegistry
        Dim ftpSettings As intuitiveComponents.FtpSettings
        Dim cf As tordaRio.FTPclient

        ftpSettings = New intuitiveComponents.FtpSettings
        ftpSettings.Port = 21

        r = New tordaRio.myRegistry
        r.cAppName = "briterio"
        ftpSettings.Host = r.ReadValueString("ftpHost")
        ftpSettings.Username = r.ReadValueString("ftpUID")
        ftpSettings.Password = r.ReadValueString("ftpPwd")
        ftpSettings.TargetFolder = r.ReadValueString("ftpRemoteDir")
        ftpSettings.SourceFile = r.ReadValueString("ftpDBPath")
        r.Close()

        ' ftpDBPath is both the local target of the download and the source of the remote file
        ' name.
        Dim filname As String = ftpSettings.SourceFile
        Dim tmp() As String
        ' The last segment of the path is the file's name, so "C:\db\data.mdb" gives "data.mdb".
        tmp = filname.Split("\"c)
        cf = New tordaRio.FTPclient(ftpSettings.Host, ftpSettings.Username, ftpSettings.Password)


        Try
            ' With TargetFolder "/db/" and SourceFile "C:\db\data.mdb", the remote "/db/data.mdb"
            ' is written to "C:\db\data.mdb".
            cf.Download(ftpSettings.TargetFolder & tmp(tmp.Length - 1), ftpSettings.SourceFile, True)
        Catch ex As Exception
            MsgBox("Internet not connected... ", vbCritical, "Connection Error")
            Exit Sub
        End Try


        MsgBox("Download Completed..........", MsgBoxStyle.Information, "File Download Status")
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click

        ' Both the menu item and Button1 open the same modal registration form.
        registerForm.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        registerForm.ShowDialog()

    End Sub

    Private Sub StudentListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentListToolStripMenuItem.Click
        ' Report forms open modally with ShowDialog, unlike the entry forms, which open modeless
        ' with Show.
        studentInfoReport.ShowDialog()
    End Sub

    Private Sub studentListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentListButton.Click

        studentInfoReport.ShowDialog()
    End Sub

    Private Sub AgentListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgentListToolStripMenuItem.Click
        agentListReport.ShowDialog()

    End Sub

    Private Sub agentListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agentListButton.Click

        agentListReport.ShowDialog()
    End Sub

    Private Sub studentAppStatusReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentAppStatusReportButton.Click

        studentApplStatusReport.ShowDialog()

    End Sub

    Private Sub collegeListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles collegeListButton.Click

        CollegeList.ShowDialog()

    End Sub

    Private Sub UniversityListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniversityListToolStripMenuItem.Click

        CollegeList.ShowDialog()

    End Sub

    Private Sub CountryStateListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryStateListToolStripMenuItem.Click

    End Sub

    Private Sub AddEmailContactsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEmailContactsToolStripMenuItem.Click

        addEmailContacts.ShowDialog()
    End Sub

    Private Sub StatusSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusSummaryToolStripMenuItem.Click

        summaryStats.ShowDialog()
    End Sub

    Private Sub SudentListWithInvalidPassportNoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SudentListWithInvalidPassportNoToolStripMenuItem1.Click


        ' Opened modally like the other reports, so the main window waits until it is closed.
        InvalidPassportNoStudentList.ShowDialog()


    End Sub

    Private Sub StudentApplicationStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentApplicationStatusToolStripMenuItem.Click

        studentApplStatusReport.ShowDialog()

    End Sub
End Class
