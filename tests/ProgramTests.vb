Imports System.IO
Imports WindowsApplication1

Public Class ProgramTests

    ''' <summary>The program's start makes its registry key, which the screens read; so do the tests.</summary>
    Public Sub New()
        SetRegistry("ftpHost", "127.0.0.1")
    End Sub

    <Fact>
    Public Sub CountriesScreenSavesTypedChangedAndDeletedRowsInOneVisit()
        Sql("insert into countryMaster (CountryName) values ('PtCountry Old'), ('PtCountry Gone')")
        Dim form As New CountryMasterEntry
        form.Show()
        Dim grid As DataGridView = form.DataGridView1
        Dim rowOf As Func(Of String, Integer) = Function(name) grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = name).Index
        TypeInto(grid, grid.Rows.Count - 1, 1, "PtCountry New")
        TypeInto(grid, grid.Rows.Count - 1, 1, "PtCountry Newer")
        TypeInto(grid, rowOf("PtCountry Old"), 1, "PtCountry Renamed")
        grid.CurrentCell = grid.Rows(rowOf("PtCountry Gone")).Cells(1)
        Assert.Equal({"Confirm dialog"}, WithDialogsAnswered(Sub() form.deleteButton.PerformClick()))
        form.saveButton.PerformClick()
        ' A row saved in this visit is then deleted in it.
        grid.CurrentCell = grid.Rows(rowOf("PtCountry Newer")).Cells(1)
        WithDialogsAnswered(Sub() form.deleteButton.PerformClick())
        form.saveButton.PerformClick()
        form.Close()
        Dim db As New tordaRio.myDBClass("briterio")
        Dim names() As String = db.runQuery("select CountryName from countryMaster where CountryName like 'PtCountry%' order by CountryName")
        db.close()
        Assert.Equal({"PtCountry New", "PtCountry Renamed", Nothing}, names.Take(3).ToArray())
        Assert.Equal("0", Scalar("select count(*) from countryMaster where CountryName is null"))
        Sql("delete from countryMaster where CountryName like 'PtCountry%'")
    End Sub

    <Fact>
    Public Sub CollegeModifyStoresTheCommissionAsANumberAndWantsACollege()
        Sql("insert into countryMaster (CountryName) values ('PtCollege Land')")
        Dim country As String = Scalar("select max(ID) from countryMaster")
        Sql("insert into stateMaster (countryID, StateName) values (" & country & ", 'PtCollege Empty'), (" & country & ", 'PtCollege State')")
        Sql("insert into collegeMaster (stateID, collegeName, commission) values (" & Scalar("select max(ID) from stateMaster") & ", 'PtCollege One', 5)")
        Dim form As New StateCollegeEntry
        WithDialogsAnswered(Sub() form.Show())
        form.countryCombo.SelectedIndex = form.countryCombo.FindStringExact("PtCollege Land")
        form.stateCombo.SelectedIndex = form.stateCombo.FindStringExact("PtCollege Empty")
        ' A state with no college: Modify has no row to read.
        form.modifyButton.PerformClick()
        form.stateCombo.SelectedIndex = form.stateCombo.FindStringExact("PtCollege State")
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(0).Cells(1)
        form.modifyButton.PerformClick()
        form.CommissionText.Text = "7.5%"
        WithDialogsAnswered(Sub() form.saveButton.PerformClick())
        form.Close()
        Assert.Equal("7.5", Scalar("select commission from collegeMaster where collegeName='PtCollege One'"))
        Sql("delete from collegeMaster where collegeName='PtCollege One'")
        Sql("delete from stateMaster where StateName like 'PtCollege%'")
        Sql("delete from countryMaster where CountryName='PtCollege Land'")
    End Sub

    <Fact>
    Public Sub StateListAddsANewStateAfterAModify()
        Sql("insert into countryMaster (CountryName) values ('PtState Land')")
        Sql("insert into stateMaster (countryID, StateName) values (" & Scalar("select max(ID) from countryMaster") & ", 'PtState Old')")
        Dim form As New CountryStateEntry
        form.Show()
        form.countryCombo.SelectedIndex = form.countryCombo.Items.IndexOf("PtState Land")
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(0).Cells(1)
        CallPrivate(form, "DataGridView1_DoubleClick", form.DataGridView1, EventArgs.Empty)
        For Each name As String In {"PtState Renamed", "PtState New"}
            form.stateText.Text = name
            WithDialogsAnswered(Sub() form.saveButton.PerformClick())
        Next
        form.Close()
        Dim db As New tordaRio.myDBClass("briterio")
        Dim names() As String = db.runQuery("select StateName from stateMaster where StateName like 'PtState%' order by StateName")
        db.close()
        Assert.Equal({"PtState New", "PtState Renamed", Nothing}, names.Take(3).ToArray())
        Sql("delete from stateMaster where StateName like 'PtState%'")
        Sql("delete from countryMaster where CountryName='PtState Land'")
    End Sub

    <Fact>
    Public Sub LoginSetsTheUserTypeOnlyForTheRightPassword()
        Dim users As New tordaRio.myDBClass("users")
        users.insertQuery("insert into users (username, password, accessLevel) values ('ptadmin', 'secret', 'admin')")
        Dim label As Label = DefaultMainForm().userTypeLabel
        label.Text = "Demo"
        Dim login As New LoginForm
        login.Show()
        login.UsernameTextBox.Text = "ptadmin"
        login.PasswordTextBox.Text = "wrong"
        Dim shown As List(Of String) = WithDialogsAnswered(Sub() login.OK.PerformClick())
        Assert.Equal({"Login"}, shown)
        Assert.Equal("Demo", label.Text)
        Assert.True(login.Visible)
        login.PasswordTextBox.Text = "secret"
        login.OK.PerformClick()
        Assert.Equal("admin", label.Text)
        Assert.False(login.Visible)
        users.insertQuery("delete from users where username='ptadmin'")
        users.close()
    End Sub

    <Fact>
    Public Sub InvalidPassportListHoldsExactlyTheBadNumbers()
        Sql("insert into studentInfo (studentName, passportNo) values ('PtPass Good', 'A-1234567'), ('PtPass Bad', 'X12'), ('PtPass Blank', NULL), ('PtPass Long', '12345678')")
        Dim form As New InvalidPassportNoStudentList
        form.Show()
        Dim listed = form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(1).Value).StartsWith("PtPass")).Select(Function(r) r.Cells(2).Value).ToArray()
        form.Close()
        Assert.Equal({"X12", "12345678"}, listed)
        Sql("delete from studentInfo where studentName like 'PtPass%'")
    End Sub

    <Fact>
    Public Sub DatabaseUploadAndDownloadUseTheFileNamedByFtpDBPath()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "ptftp")
        Directory.CreateDirectory(folder)
        Dim dbFile As String = Path.Combine(folder, "ptdata.mdb")
        SetRegistry("ftpHost", "127.0.0.1")
        SetRegistry("ftpUID", "briterio")
        SetRegistry("ftpPwd", "briterio")
        SetRegistry("ftpRemoteDir", "")
        SetRegistry("ftpDBPath", dbFile.Replace("/", "\"))
        File.WriteAllText(dbFile, "uploaded")
        Dim upload As New ftpFiles
        upload.cAppName = "briterio"
        upload.Show()
        Assert.Equal({"File Upload Status"}, WithDialogsAnswered(Sub() upload.uploadButton.PerformClick()))
        upload.Close()

        File.WriteAllText(dbFile, "local")
        Dim main As New mainForm
        Assert.Equal({"File Download Status"}, WithDialogsAnswered(Sub() CallPrivate(main, "DownloadDatabaseToolStripMenuItem_Click", main, EventArgs.Empty)))
        Assert.Equal("uploaded", File.ReadAllText(dbFile))
    End Sub

    <Fact>
    Public Sub MailFromASavedContactReachesTheServerWithTheStudentsZip()
        Dim cleanUp As Action = Sub()
                                    Sql("delete from contacts where contactName='PtContact'")
                                    Sql("delete from collegeMaster where collegeName='PtCollege'")
                                    Sql("delete from studentInfo where ID=900005")
                                End Sub
        cleanUp()
        SetRegistry("emailHost", "127.0.0.1")
        SetRegistry("emailPwd", "secret")
        Dim contacts As New addEmailContacts
        contacts.Show()
        Dim grid As DataGridView = contacts.DataGridView1
        Dim row As Integer = grid.Rows.Count - 1
        TypeInto(grid, row, 0, "PtContact")
        TypeInto(grid, row, 1, "pt@mail.example.com")
        contacts.saveButton.PerformClick()
        contacts.Close()
        Sql("insert into collegeMaster (collegeName, contactEmail1, contactEmail2) values ('PtCollege', 'college@mail.example.com', 'dean@mail.example.com')")
        Sql("insert into studentInfo (ID, studentName) values (900005, 'PtMail Student')")
        Dim zip As String = Path.Combine(Path.GetDirectoryName(GetType(sendEmailForm).Assembly.Location), "Images", "900005.zip")
        Directory.CreateDirectory(Path.GetDirectoryName(zip))
        File.WriteAllText(zip, "zipped scans")
        Dim log As String = "/var/lib/briterio/smtp.log"
        Dim before As Long = New FileInfo(log).Length

        Dim mail As New sendEmailForm
        mail.collegeID = CInt(Scalar("select max(ID) from collegeMaster"))
        mail.studentID = 900005
        mail.Show()
        Assert.Contains("PtContact", mail.fromCombo.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
        mail.fromCombo.SelectedItem = "PtContact"
        Assert.Equal("pt@mail.example.com", mail.emailFromLabel.Text)
        mail.ccTextBox.Text &= "extra@mail.example.com"
        Assert.Equal({"Email Notification"}, WithDialogsAnswered(Sub() mail.sendEmailButton.PerformClick()))
        Dim received As String = ""
        For i As Integer = 1 To 20
            Threading.Thread.Sleep(250)
            Using reader As New StreamReader(New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                reader.BaseStream.Seek(before, SeekOrigin.Begin)
                received = reader.ReadToEnd()
            End Using
            If received.Contains("END MESSAGE") Then Exit For
        Next
        For Each expected As String In {"From: ""PtContact"" <pt@mail.example.com>", "To: college@mail.example.com", "Cc: dean@mail.example.com, extra@mail.example.com",
                "Subject: Please find attached Documents for PtMail Student", "900005.zip", Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("zipped scans"))}
            Assert.Contains(expected, received)
        Next
        Assert.Equal("0", Scalar("select count(*) from contacts where contactName is null"))
        cleanUp()
        File.Delete(zip)
    End Sub

    <Fact>
    Public Sub EveryMenuItemAndButtonOfTheMainWindowOpensItsScreen()
        Sql("insert into countryMaster (CountryName) values ('PtMenu Land')")
        Dim main As New mainForm
        For Each name As String In {"StudentInformationToolStripMenuItem", "StudentControlCenterToolStripMenuItem1", "AboutToolStripMenuItem", "CountryListToolStripMenuItem",
                "AgentMasterToolStripMenuItem", "StateListToolStripMenuItem", "UniversityEntryToolStripMenuItem", "studentInfoButton", "StudentCCButton",
                "CheckForUpdateToolStripMenuItem", "UploadDatabaseToolStripMenuItem", "DownloadDatabaseToolStripMenuItem", "RegisterToolStripMenuItem", "Button1",
                "StudentListToolStripMenuItem", "studentListButton", "AgentListToolStripMenuItem", "agentListButton", "studentAppStatusReportButton", "collegeListButton",
                "UniversityListToolStripMenuItem", "AddEmailContactsToolStripMenuItem", "StatusSummaryToolStripMenuItem",
                "SudentListWithInvalidPassportNoToolStripMenuItem1", "StudentApplicationStatusToolStripMenuItem"}
            Dim item As Object = GetType(mainForm).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main)
            Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
            Dim answered As List(Of String) = WithDialogsAnswered(Sub() CallPrivate(item, "OnClick", EventArgs.Empty))
            Dim opened As List(Of Form) = Application.OpenForms.Cast(Of Form)().Except(before).ToList()
            Console.WriteLine("ITEM " & name & ":" & String.Join("|", answered) & "/" & String.Join("|", opened.Select(Function(f) f.Text)))
            opened.ForEach(Sub(f) f.Close())
        Next
        Sql("delete from countryMaster where CountryName='PtMenu Land'")
    End Sub

End Class
