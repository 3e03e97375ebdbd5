Imports System.IO
Imports System.IO.Compression
Imports tordaRio

Public Class LibraryTests

    <Fact>
    Public Sub DatabaseQueriesGoThroughTheDsn()
        Dim db As New myDBClass("briterio")
        ' insertQuery returns the number of affected rows, 1 for this single insert.
        Assert.Equal(1, db.insertQuery("insert into agentMaster (AgentName, Address1, city) values ('DbTest Agent', NULL, 'Pune')"))
        ' max(ID) picks the newest row if an earlier run left one of the same name.
        Dim id As String = db.getStringFld("select max(ID) from agentMaster where AgentName='DbTest Agent'")
        Dim rows() As String = db.runQuery("select AgentName, Address1, city from agentMaster where ID=" & id)
        ' runQuery joins a row's fields with "*" and gives the NULL Address1 as a single space;
        ' the array holds Nothing after the last row.
        Assert.Equal("DbTest Agent* *Pune", rows(0))
        Assert.Null(rows(1))
        Assert.Equal("DbTest Agent* *Pune", db.getSingleRow("select AgentName, Address1, city from agentMaster where ID=" & id))
        ' A query that finds no row makes getStringFld return an empty string.
        Assert.Equal("", db.getStringFld("select city from agentMaster where ID=-1"))
        ' SetStartRec = 1 skips the first result row, so the series 1, 2, 3 yields "2", "3" then
        ' Nothing; it is set back to 0 before the object is used again.
        db.SetStartRec = 1
        Assert.Equal({"2", "3", Nothing}, db.runQuery("select n from generate_series(1, 3) n").Take(3).ToArray())
        db.SetStartRec = 0
        db.insertQuery("delete from agentMaster where AgentName='DbTest Agent'")
        db.close()
    End Sub

    <Fact>
    Public Sub DropListCarriesIdsAndGridFills()
        Sql("insert into countryMaster (CountryName) values ('DbTest A'), ('DbTest B')")
        Dim idB As Integer = CInt(Scalar("select ID from countryMaster where CountryName='DbTest B'"))
        Dim combo As New ComboBox
        Dim cf As New commonFunctions
        Dim db As New myDBClass("briterio")
        ' The list is ordered by name, so after filling the combo shows "DbTest A".
        db.fillDropList("select ID, CountryName from countryMaster where CountryName like 'DbTest%' order by CountryName", combo, True)
        Assert.Equal("DbTest A", combo.Text)
        ' Both rows come from one insert, so A's ID is taken as B's minus one; getIDOfSelectedItem
        ' must return the first select column's ID, not the text.
        Assert.Equal(idB - 1, cf.getIDOfSelectedItem(combo))
        ' Selecting by the ID value, as StateCollegeEntry.readData does, must land on the matching
        ' name.
        cf.selectComboItemForValue(combo, CStr(idB))
        Assert.Equal("DbTest B", combo.Text)

        Dim grid As New DataGridView
        grid.Columns.Add("sno", "S.No")
        grid.Columns.Add("name", "Name")
        db = New myDBClass("briterio")
        ' The query selects only the name; with True the first grid column gets a running number,
        ' so rows read 1 with "DbTest A" and 2 with "DbTest B".
        db.fillDataGridView("select CountryName from countryMaster where CountryName like 'DbTest%' order by CountryName", grid, True)
        Assert.Equal({"1", "DbTest A", "2", "DbTest B"}, {grid.Rows(0).Cells(0).Value.ToString, grid.Rows(0).Cells(1).Value, grid.Rows(1).Cells(0).Value.ToString, grid.Rows(1).Cells(1).Value})
        Sql("delete from countryMaster where CountryName like 'DbTest%'")
    End Sub

    <Fact>
    Public Sub ValidationAndEncodingRules()
        Dim cf As New commonFunctions
        Assert.True(cf.IsValidEmail("ann.lee@mail.example.com"))
        ' Blank input counts as a valid email, so an empty optional field passes; "ann@mail" and
        ' an address ending in .info are rejected.
        Assert.True(cf.IsValidEmail("  "))
        Assert.False(cf.IsValidEmail("ann@mail"))
        Assert.False(cf.IsValidEmail("ann@mail.example.info"))
        ' One letter and a hyphen before seven digits, seven digits alone, or empty all pass; two
        ' letters, or six digits, fail.
        Assert.True(cf.IsValidPassportNo("A-1234567"))
        Assert.True(cf.IsValidPassportNo("1234567"))
        Assert.True(cf.IsValidPassportNo(""))
        Assert.False(cf.IsValidPassportNo("AB1234567"))
        Assert.False(cf.IsValidPassportNo("123456"))
        ' "05/03/2001" is read day first for "indian", giving day 5, month 3 and "05-03-2001".
        Assert.Equal("05-03-2001", cf.formatDate("05/03/2001", "indian", "dd-MM-yyyy"))
        ' A month-first culture whose pattern is not zero-padded.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-US the input must still be read day first and zero-padded, so the result cannot
        ' depend on the thread's culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Assert.Equal("05-03-2001", cf.formatDate("05/03/2001", "indian", "dd-MM-yyyy"))
        Finally
            ' Restoring in Finally keeps a failed assert from leaving en-US for later tests.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' Mail that cannot be sent is reported to the caller.
        Assert.ThrowsAny(Of Exception)(Sub() cf.sendEmail("ann@mail.example.com", "bob@mail.example.com", "Subject", "Message"))
        ' The overload taking an array of addresses must report failure the same way.
        Assert.ThrowsAny(Of Exception)(Sub() cf.sendEmail({"ann@mail.example.com"}, "bob@mail.example.com", "Subject", "Message"))
        ' encrypt64 is Base64 of the text, so "Acme" gives "QWNtZQ==" and decrypt64 reverses it.
        Assert.Equal("Acme Ltd", cf.decrypt64(cf.encrypt64("Acme Ltd")))
        Assert.Equal("QWNtZQ==", cf.encrypt64("Acme"))
    End Sub

    <Fact>
    Public Sub MaskedColumnEditsItsCellThroughTheMaskAndKeepsItOnTheNextEdit()
        Dim form As New Form
        Dim grid As New DataGridView With {.Dock = DockStyle.Fill}
        Dim col As New DataGridViewMaskedEditColumn With {.Mask = "00/00/0000", .HeaderText = "Date"}
        grid.Columns.Add(col)
        form.Controls.Add(grid)
        form.Show()
        ' The masked column stores its values as strings.
        Assert.Equal(GetType(String), grid.Rows(0).Cells(0).ValueType)
        grid.CurrentCell = grid.Rows(0).Cells(0)
        Assert.True(grid.BeginEdit(True))
        Dim editor As MaskedEditEditingControl = Assert.IsType(Of MaskedEditEditingControl)(grid.EditingControl)
        Assert.Equal("00/00/0000", editor.Mask)
        ' Typed digits fill the mask's slots, and the literal slashes are kept in the value, so
        ' "14122026" is stored as "14/12/2026".
        editor.Text = "14122026"
        Assert.True(grid.EndEdit())
        Assert.Equal("14/12/2026", grid.Rows(0).Cells(0).Value)
        ' A second edit of the cell that types nothing keeps the value.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        Assert.True(grid.BeginEdit(True))
        ' BeginEdit must load the stored value into the editor; otherwise EndEdit would write the
        ' empty mask back over it.
        Assert.Equal("14/12/2026", grid.EditingControl.Text)
        Assert.True(grid.EndEdit())
        Assert.Equal("14/12/2026", grid.Rows(0).Cells(0).Value)
        form.Close()
    End Sub

    <Fact>
    Public Sub StandInFunctionsAnswerTheProgramsQueries()
        Sql("insert into studentInfo (studentName) values ('dbtest Zed')")
        Dim id As String = Scalar("select ID from studentInfo where studentName='dbtest Zed'")
        Sql("insert into studentApplDetail (studentID, collegeSession) values (" & id & ", '05/03/2027'), (" & id & ", '20/03/2027')")
        Dim db As New myDBClass("briterio")
        ' UCase must be accepted, so the mixed-case name matches the upper-case LIKE pattern.
        Assert.Equal(id & "*dbtest Zed", db.runQuery("select ID,studentName from studentInfo where UCase(studentName) Like 'DBTEST Z%%'")(0))
        ' '05/03/2027' and '20/03/2027' must both be read as March, so grouping by month and year
        ' gives one row, formatted "March-2027".
        Dim sessions() As String = db.runQuery("select format(max(collegeSession),'MMMM-yyyy') from studentApplDetail where studentID=" & id & " group by month(collegeSession),year(collegeSession)")
        Assert.Equal({"March-2027", Nothing}, {sessions(0), sessions(1)})
        ' year() must find both rows of the student.
        Assert.Equal("2", db.getStringFld("select count(*) from studentApplDetail where year(collegeSession)=2027 and studentID=" & id))
        db.close()
        Sql("delete from studentApplDetail where studentID=" & id)
        Sql("delete from studentInfo where ID=" & id)
    End Sub

    <Fact>
    Public Sub ZipHoldsExactlyTheListedFiles()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ziptest")
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "a.txt"), "first")
        File.WriteAllBytes(Path.Combine(dir, "b.jpg"), {1, 2, 3})
        Dim zipPath As String = Path.Combine(dir, "out.zip")
        ' Call is needed to invoke a method straight on a New expression; the Nothing entries must
        ' be skipped, leaving two archive entries.
        Call New ZipUtility().Compress({Path.Combine(dir, "a.txt"), Path.Combine(dir, "b.jpg"), Nothing, Nothing}, zipPath)
        Using archive As ZipArchive = ZipFile.OpenRead(zipPath)
            ' Entries are named by file name alone, without the temp folder, in list order.
            Assert.Equal({"a.txt", "b.jpg"}, archive.Entries.Select(Function(en) en.FullName).ToArray())
            Dim ms As New MemoryStream
            archive.GetEntry("b.jpg").Open().CopyTo(ms)
            Assert.Equal(New Byte() {1, 2, 3}, ms.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub FtpTransfersAndRefusals()
        ' Needs an FTP server on the local machine that accepts this login.
        Dim ftp As New FTPclient("127.0.0.1", "briterio", "briterio")
        Dim local As String = Path.GetTempFileName()
        Dim back As String = local & ".back"
        File.WriteAllText(local, "database bytes")
        ftp.Upload(local, "ftptest.bin")
        ftp.Download("ftptest.bin", back, True)
        Assert.Equal("database bytes", File.ReadAllText(back))
        ' Asking for a remote file that does not exist raises an exception.
        Assert.ThrowsAny(Of Exception)(Sub() ftp.Download("missing.bin", back, True))
        File.WriteAllText(back, "kept")
        ' With False the download refuses an existing local file, and its contents stay "kept".
        Assert.ThrowsAny(Of Exception)(Sub() ftp.Download("ftptest.bin", back, False))
        Assert.Equal("kept", File.ReadAllText(back))
    End Sub

End Class
