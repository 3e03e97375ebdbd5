Imports System.IO
Imports tordaRio

''' <summary>
''' Form for one student's college application. A student is picked by name or by ID. Their address,
''' application details, status and scanned files are then loaded into the controls, and
''' Save/Update, status update, scan add/delete, zip, crop and email all act on the student held in
''' iID.
''' </summary>
Public Class StudentControlCenter
    ''' <summary>
    ''' Student currently loaded, where 0 means none. A caller can set it before Load, which opens
    ''' the form locked to that student, or verifyStudent and IDText_Validating set it. Saving, scan
    ''' folders and the zip name are all keyed off it.
    ''' </summary>
    Public iID As Integer
    ''' <summary>
    ''' When True, a successful save closes the form instead of clearing it for the next student.
    ''' </summary>
    Public modifyFlag As Boolean = False
    Dim iselFromLookup As Boolean = False
    ''' <summary>
    ''' True when readStatus found a studentStatus row. updateStudentAppStatus uses it so that
    ''' saving a new application updates an existing status row rather than inserting a second one.
    ''' </summary>
    Dim iReadStatus As Boolean
    ''' <summary>
    ''' Fills the fixed status lists and the lookup combos. It then either loads the student passed
    ''' in iID (ID mode, selection locked) or starts empty with the detail tab disabled until a
    ''' student is chosen.
    ''' </summary>
    Private Sub StudentControlCenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iComObj As New tordaRio.commonFunctions
        Dim iDBObj As myDBClass
        ' Nothing can be saved and the second tab stays disabled until a student is loaded; the
        ' iID branch below or readAppDetails turns them back on.
        saveButton.Enabled = False
        TabControl1.TabPages(1).Enabled = False
        visaStatusCombo.Items.Add("Under Processing")
        visaStatusCombo.Items.Add("Granted")
        visaStatusCombo.Items.Add("Denied")
        appStatusCombo.Items.Add("Under Processing")
        appStatusCombo.Items.Add("Offer Letter")
        appStatusCombo.Items.Add("Visa Letter")
        appStatusCombo.Text = "Under Processing"
        visaStatusCombo.Text = "Under Processing"
        iDBObj = New myDBClass("briterio")
        ' Filling countries first matters because a country selection refills states, and a state
        ' selection refills colleges, through the SelectedIndexChanged handlers.
        iDBObj.fillDropList("select id,countryName from countrymaster", Me.countryCombo, True)
        iDBObj.fillDropList("select id,AgentName from agentMaster", Me.agentCombo, True)
        ToolStripStatusLabel1.Text = ""
        iDBObj.fillDropList("select id,studentName from studentInfo order by studentName", Me.studentNameComboBox, True)
        ' Any positive iID opens in ID mode with the name search hidden, so the form works on that
        ' one student only.
        If iID > 0 Then
            IDRadioButton.Checked = True
            IDLabel.Visible = True
            IDText.Visible = True
            nameLabel.Visible = False
            studentNameComboBox.Visible = False
            saveButton.Enabled = True
            IDText.Text = iID
            TabControl1.TabPages(1).Enabled = True
            ' Keeps the hidden name combo in step with the ID, so switching to name mode shows the
            ' same student.
            iComObj.selectComboItemForValue(studentNameComboBox, iID)
            ' The reads run in this order so that readAppDetails sets the Save/Update caption and
            ' readStatus sets iReadStatus before the user can press Save.
            Call readAddressInfo(iID)
            Call readAppDetails(iID)
            Call readStatus(iID)
            Call refreshScanGrid(iID)
            Call refreshThumbnails(iID)
            IDText.Enabled = False
            studentNameComboBox.Enabled = False
        Else
            studentNameComboBox.Text = ""
            ieltsScoreText.Text = 0
        End If
        ' Setting the status combos' Text during the reads above may raise SelectedIndexChanged,
        ' which enables this button in Update mode, so it is switched off again once loading is
        ' done.
        updateStatusButton.Enabled = False
        iDBObj.close()

    End Sub
    ''' <summary>
    ''' Loads the studentInfo row into the address tab. The row arrives as one string with fields
    ''' joined by '*' in the order of the select, so iStr(0) to iStr(7) map to Address1 through dob.
    ''' </summary>
    Private Sub readAddressInfo(ByVal inptID As Integer)
        ' Every caller passes iID, so this stops a lookup when no student is chosen.
        If iID = 0 Then
            Exit Sub
        End If
        Dim iComObj As New tordaRio.commonFunctions
        Dim iDBObj As New myDBClass("briterio")
        Dim iRet As String
        Dim iStr() As String
        iRet = iDBObj.getSingleRow("select Address1,Address2,City,ieltsScore,imgurl,agentID,passportNo,dob from studentInfo where ID=" & inptID)
        iDBObj.close()
        ' An empty result means no such student; the message is shown and the rest of the address
        ' controls are left untouched.
        If iRet.Trim = "" Then
            MsgBox("Student Not Found....", MsgBoxStyle.Critical, "Student Search")
            Exit Sub
        End If
        iStr = Split(iRet, "*")
        Address1Text.Text = iStr(0)
        address2Text.Text = iStr(1)
        cityText.Text = iStr(2)
        ieltsScoreText.Text = iStr(3)
        Dim iImage As System.Drawing.Image
        ' The photo is loaded only when a path is stored and the file still exists; otherwise the
        ' picture box keeps whatever it held, which is Nothing after clearForm.
        If Trim(iStr(4)) <> "" Then
            If File.Exists(iStr(4)) Then
                iImage = System.Drawing.Image.FromFile(iStr(4))
                SImage.Image = iImage
            End If
        End If
        ' The agent is chosen by its stored ID value, not by its name.
        iComObj.selectComboItemForValue(agentCombo, iStr(5))
        passportNoText.Text = iStr(6)
        dobText.Text = iStr(7)


    End Sub
    ''' <summary>
    ''' Loads the student's application row, and whether one exists decides the save mode: no row
    ''' gives the caption Save (insert), a row gives Update. saveButton_Click and both status combo
    ''' handlers branch on that caption, so it acts as the form's mode flag.
    ''' </summary>
    Private Sub readAppDetails(ByVal inptID As Integer)
        Dim iDBObj As New myDBClass("briterio")
        Dim iRet As String
        Dim iStr() As String

        iRet = iDBObj.getSingleRow("select countryID,stateID,collegeID,course,AppFee,AppFeePaid,courseFee,courseFeePaid,remark,matricCert,twelveCert,graduationCert,postGraduationCert,passportCopy,passportOriginal,collegeSession from studentApplDetail where studentID=" & inptID)
        iDBObj.close()
        ' In VB a string compared with Nothing treats Nothing as "", so an empty result also
        ' counts as no application here.
        If iRet = Nothing Then
            saveButton.Text = "Save"
            Exit Sub
        End If
        saveButton.Text = "Update"
        TabControl1.TabPages(1).Enabled = True
        Dim iComObj As New tordaRio.commonFunctions
        iStr = Split(iRet, "*")
        ' When the country selection changes, its handler refills the state list before the state
        ' ID is looked up, and the state change refills colleges in turn. These three lines must
        ' stay in this order, or the IDs would be searched in lists from the previous country.
        iComObj.selectComboItemForValue(countryCombo, iStr(0))
        iComObj.selectComboItemForValue(stateCombo, iStr(1))
        iComObj.selectComboItemForValue(collegeCombo, iStr(2))
        courseText.Text = iStr(3)
        AppFeeText.Text = iStr(4)
        AppFeePaidText.Text = iStr(5)
        courseFeeText.Text = iStr(6)
        courseFeePaidText.Text = iStr(7)
        remarkText.Text = iStr(8)
        ' Certificate flags are stored as integers; CInt needs each of these fields to hold a
        ' number.
        matricCheck.Checked = iComObj.GetIntegerToBool(CInt(iStr(9)))
        twelveCheck.Checked = iComObj.GetIntegerToBool(CInt(iStr(10)))
        GraduationCheck.Checked = iComObj.GetIntegerToBool(CInt(iStr(11)))
        postGraduationCheck.Checked = iComObj.GetIntegerToBool(CInt(iStr(12)))
        passportCopyCheck.Checked = iComObj.GetIntegerToBool(CInt(iStr(13)))
        PassportOriginalCheck.Checked = iComObj.GetIntegerToBool(CInt(iStr(14)))
        ' A blank session leaves the picker's current date; otherwise the text is converted
        ' implicitly to a Date.
        If iStr(15).Trim <> "" Then
            collegeSessionDateTimePicker.Value = iStr(15)
        End If


    End Sub

    ''' <summary>
    ''' Reads the two status texts for the student and records in iReadStatus whether a status row
    ''' exists.
    ''' </summary>
    Private Sub readStatus(ByVal inptID As Integer)
        Dim iDBObj As New myDBClass("briterio")
        Dim iRet As String
        Dim iStr() As String
        iRet = iDBObj.getSingleRow("select appStatus,visaStatus from studentStatus where studentID=" & inptID)
        iDBObj.close()
        ' As in readAppDetails, an empty result also compares equal to Nothing.
        If iRet = Nothing Then
            iReadStatus = False
            Exit Sub
        End If
        iReadStatus = True
        iStr = Split(iRet, "*")
        appStatusCombo.Text = iStr(0)
        visaStatusCombo.Text = iStr(1)
    End Sub
    ''' <summary>
    ''' Rebuilds the state list for the selected country's ID. Refilling it changes stateCombo's
    ''' selection, whose handler then cascades on to the college list.
    ''' </summary>
    Private Sub updateStateCombo()
        Dim iDBObj As New myDBClass("briterio")
        Dim iComObj As New tordaRio.commonFunctions
        Dim iQuery As String
        iQuery = "select id,stateName from stateMaster where countryID=" & iComObj.getIDOfSelectedItem(countryCombo)
        iDBObj.fillDropList(iQuery, stateCombo, True)
        iDBObj.close()
    End Sub
    ''' <summary>
    ''' Rebuilds the college list for the selected state's ID; it runs after each state change.
    ''' </summary>
    Private Sub updateCollegeCombo()
        Dim iDBObj As New myDBClass("briterio")
        Dim iComObj As New tordaRio.commonFunctions
        Dim iQuery As String
        iQuery = "select id,collegeName from collegeMaster where stateID=" & iComObj.getIDOfSelectedItem(stateCombo)
        iDBObj.fillDropList(iQuery, collegeCombo, True)
        iDBObj.close()
    End Sub
    Private Sub countryCombo_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryCombo.SelectedIndexChanged
        updateStateCombo()
    End Sub
    Private Sub stateCombo_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stateCombo.SelectedIndexChanged
        updateCollegeCombo()
    End Sub
    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets every input to the defaults for a new entry: amounts to 0, statuses to Under
    ''' Processing, session date to now, and the button back to a disabled Save. It leaves iID and
    ''' the lookup combos alone, so each load path writes IDText again after calling it.
    ''' </summary>
    Private Sub clearForm()
        IDText.Text = ""
        Address1Text.Text = ""
        address2Text.Text = ""
        cityText.Text = ""
        ieltsScoreText.Text = "0"
        iselFromLookup = False
        SImage.Image = Nothing
        courseText.Text = ""
        AppFeeText.Text = "0"
        AppFeePaidText.Text = "0"
        courseFeeText.Text = "0"
        courseFeePaidText.Text = "0"
        remarkText.Text = ""
        appStatusCombo.Text = "Under Processing"
        visaStatusCombo.Text = "Under Processing"
        matricCheck.Checked = False
        twelveCheck.Checked = False
        GraduationCheck.Checked = False
        postGraduationCheck.Checked = False
        passportCopyCheck.Checked = False
        PassportOriginalCheck.Checked = False
        updateStatusButton.Enabled = False
        passportNoText.Text = ""
        dobText.Text = ""
        collegeSessionDateTimePicker.Value = Now()
        saveButton.Text = "Save"
        saveButton.Enabled = False
    End Sub
    ''' <summary>
    ''' After confirmation, only the studentApplDetail row is removed; the studentInfo,
    ''' studentStatus and scan rows for the student stay in place.
    ''' </summary>
    Private Sub deleteStudent(ByVal inptID As Integer)
        Dim iDBObj As myDBClass
        Dim iComObj As New tordaRio.commonFunctions
        If iComObj.confirmMsg("Do You Want To delete  Student Application Record?") Then
            iDBObj = New myDBClass("briterio")
            iDBObj.insertQuery("delete from studentApplDetail where studentID=" & inptID)
            iDBObj.close()
            clearForm()
        End If
    End Sub

    ''' <summary>
    ''' Builds one insert or update for studentApplDetail from the controls, chosen by the caption
    ''' readAppDetails set. The status row is written first, then the query runs. Text fields have
    ''' single quotes doubled, amounts go through feeValue and check boxes through GetCheckedValue.
    ''' </summary>
    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' iID stays 0 until a student is loaded, so an empty form cannot be saved.
        If iID = 0 Then
            MsgBox("Please Select Student For whom you want to save info...", MsgBoxStyle.Critical, "Student College Info")
            Exit Sub
        End If
        Dim iQuery As String = ""
        Dim iComObj As New commonFunctions
        Dim iRetMsg As String = ""
        Dim iDBObj As myDBClass

        If saveButton.Text = "Save" Then
            iQuery = "insert into studentApplDetail (studentID,countryID,stateID,collegeID,course,AppFee,AppFeePaid,courseFee,courseFeePaid,remark,matricCert,twelveCert,graduationCert,postGraduationCert,passportCopy,passportOriginal,collegeSession"
            iQuery = iQuery & ") values ("
            ' Every load path writes the loaded ID into IDText, so its text is used directly as
            ' the studentID value.
            iQuery = iQuery & IDText.Text & "," & iComObj.getIDOfSelectedItem(countryCombo) & "," & iComObj.getIDOfSelectedItem(stateCombo) & "," & iComObj.getIDOfSelectedItem(collegeCombo) & ",'" & Replace(courseText.Text, "'", "''") & "',"
            ' Each amount becomes a plain numeric literal; for example, a box holding 1500.50 is
            ' written as 1500.5.
            iQuery = iQuery & feeValue(AppFeeText.Text) & "," & feeValue(AppFeePaidText.Text) & "," & feeValue(courseFeeText.Text) & "," & feeValue(courseFeePaidText.Text) & ","
            iQuery = iQuery & "'" & Replace(remarkText.Text, "'", "''") & "',"
            iQuery = iQuery & iComObj.GetCheckedValue(matricCheck.Checked) & "," & iComObj.GetCheckedValue(twelveCheck.Checked) & ","
            iQuery = iQuery & iComObj.GetCheckedValue(GraduationCheck.Checked) & "," & iComObj.GetCheckedValue(postGraduationCheck.Checked) & ","
            iQuery = iQuery & iComObj.GetCheckedValue(passportCopyCheck.Checked) & "," & iComObj.GetCheckedValue(PassportOriginalCheck.Checked) & ","
            ' The Date is joined into the query with VB's default Date-to-String conversion, so
            ' its text format follows the current culture.
            iQuery = iQuery & "'" & collegeSessionDateTimePicker.Value & "'"
            iQuery = iQuery & ")"
            iRetMsg = "Record Inserted Successfully......"
            ' "0" marks a new application: the status row is inserted unless readStatus already
            ' found one, in which case it is updated.
            Call updateStudentAppStatus("0")
        Else
            iQuery = "update studentApplDetail set "
            iQuery = iQuery & "countryID=" & iComObj.getIDOfSelectedItem(countryCombo) & ",stateID=" & iComObj.getIDOfSelectedItem(stateCombo) & ","
            iQuery = iQuery & "collegeID=" & iComObj.getIDOfSelectedItem(collegeCombo) & ",course='" & Replace(courseText.Text, "'", "''") & "',"
            iQuery = iQuery & "AppFee=" & feeValue(AppFeeText.Text) & ",appFeePaid=" & feeValue(AppFeePaidText.Text) & ","
            iQuery = iQuery & "courseFee=" & feeValue(courseFeeText.Text) & ",courseFeePaid=" & feeValue(courseFeePaidText.Text) & ","
            iQuery = iQuery & "remark='" & Replace(remarkText.Text, "'", "''") & "',"
            iQuery = iQuery & "matricCert=" & iComObj.GetCheckedValue(matricCheck.Checked) & ","
            iQuery = iQuery & "twelveCert=" & iComObj.GetCheckedValue(twelveCheck.Checked) & ","
            iQuery = iQuery & "graduationCert=" & iComObj.GetCheckedValue(GraduationCheck.Checked) & ","
            iQuery = iQuery & "postGraduationCert=" & iComObj.GetCheckedValue(postGraduationCheck.Checked) & ","
            iQuery = iQuery & "passportCopy=" & iComObj.GetCheckedValue(passportCopyCheck.Checked) & ","
            iQuery = iQuery & "passportOriginal=" & iComObj.GetCheckedValue(PassportOriginalCheck.Checked) & ","
            iQuery = iQuery & "collegeSession='" & collegeSessionDateTimePicker.Value & "'"
            iQuery = iQuery & " where studentID=" & IDText.Text
            iRetMsg = "Record Updated Successfully......"
            ' "1" updates the existing status row by studentID without showing a message.
            updateStudentAppStatus("1")
        End If
        iDBObj = New myDBClass("briterio")
        iDBObj.insertQuery(iQuery)
        iDBObj.close()
        MsgBox(iRetMsg, MsgBoxStyle.Information)
        ' With modifyFlag set, the form closes after a successful save instead of staying open for
        ' another student.
        If modifyFlag = True Then
            Me.Close()
        End If
        clearForm()
    End Sub

    ''' <summary>
    ''' Turns a fee box into a number literal. Val reads leading numeric text and stops at the first
    ''' character it cannot use, so "" gives 0, "12.5" gives 12.5 and "1.2.3" gives 1.2. The
    ''' invariant culture keeps the decimal separator a '.' whatever the regional settings are.
    ''' </summary>
    Private Function feeValue(ByVal inptText As String) As String
        Return Val(inptText).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        ' Val reads an empty ID box, as after clearForm, as 0, which matches no application.
        deleteStudent(Val(Me.IDText.Text))

    End Sub

    ''' <summary>
    ''' The status button is offered only in Update mode, that is, only once an application row
    ''' exists for the student.
    ''' </summary>
    Private Sub appStatusCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles appStatusCombo.SelectedIndexChanged
        If saveButton.Text = "Update" Then
            updateStatusButton.Enabled = True
        End If
    End Sub

    Private Sub visaStatusCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles visaStatusCombo.SelectedIndexChanged
        If saveButton.Text = "Update" Then
            updateStatusButton.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' "2" marks the explicit status update, the only caller that reports the result.
    ''' </summary>
    Private Sub updateStatusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateStatusButton.Click
        updateStudentAppStatus("2")
    End Sub
    ''' <summary>
    ''' inptSave selects the caller: "0" for a new application from Save, "1" for an application
    ''' update, "2" for the status button. Only "0" with no status row inserts; every other case
    ''' updates by studentID. The success or failure message, shown only for "2", depends on
    ''' insertQuery returning more than 0.
    ''' </summary>
    Private Sub updateStudentAppStatus(ByVal inptSave As String)
        updateStatusButton.Enabled = False
        Dim iRetMsg As String = ""
        Dim iQuery As String
        ' Example: Save on a student whose status row already exists ("0", iReadStatus True) takes
        ' the update branch.
        If inptSave = "0" And iReadStatus = False Then
            iQuery = "insert into studentStatus (studentID,appStatus,visaStatus) values (" & IDText.Text & ",'" & appStatusCombo.Text & "','" & visaStatusCombo.Text & "')"
        Else
            iQuery = "update studentStatus set appStatus='" & appStatusCombo.Text & "',visaStatus='" & visaStatusCombo.Text & "' where studentID=" & IDText.Text
            iRetMsg = "Student Application status Updated Successfully"
        End If
        Dim iDBObj As New myDBClass("briterio")
        If iDBObj.insertQuery(iQuery) > 0 Then
            If inptSave = "2" Then
                iRetMsg = "Student Application status Update : Success"
                MsgBox(iRetMsg, MsgBoxStyle.OkOnly)
            End If
        Else
            If inptSave = "2" Then
                iRetMsg = "Student Application status Update :  Failed"
                MsgBox(iRetMsg, MsgBoxStyle.OkOnly)
            End If
        End If
        iDBObj.close()

    End Sub

    
    ''' <summary>
    ''' Enter in the name box loads the student the combo has matched.
    ''' </summary>
    Private Sub studentNameComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles studentNameComboBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Call verifyStudent()
        End If

    End Sub

    ''' <summary>
    ''' Leaving the name box with nothing picked sends focus back to it with a hint. A picked item
    ''' loads the student the same way Enter does.
    ''' </summary>
    Private Sub studentNameComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles studentNameComboBox.Leave
        If studentNameComboBox.SelectedIndex = -1 Then
            MsgBox("Please Select the Student Name using <Enter> Key", MsgBoxStyle.Information, "Invalid Key")
            studentNameComboBox.Focus()
            Exit Sub
        End If
        Call verifyStudent()
    End Sub
    ''' <summary>
    ''' Loads whichever student the name combo points at. It clears the form, puts the ID back and
    ''' runs the same reads in the same order as Load, so the Save/Update mode and iReadStatus are
    ''' set before any save.
    ''' </summary>
    Private Sub verifyStudent()
        If studentNameComboBox.Text = "" Then
            Exit Sub
        End If
        Dim iComObj As New commonFunctions
        iID = iComObj.getIDOfSelectedItem(studentNameComboBox)
        ' An ID of 0 means no student was resolved, so the form is left as it was.
        If iID = 0 Then
            Exit Sub
        End If
        Call clearForm()
        IDText.Text = iID
        readAddressInfo(iID)
        readAppDetails(iID)
        readStatus(iID)
        refreshScanGrid(iID)
        refreshThumbnails(iID)
        saveButton.Enabled = True
    End Sub

    Private Sub ThumbnailControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox1.Image = ThumbnailControl1.GetSelectedImage
    End Sub
    ''' <summary>
    ''' Each student's files live in Images\&lt;ID&gt; under the application folder; for example, ID
    ''' 42 gives ...\Images\42. Old thumbnails are cleared first so a previous student's images do
    ''' not remain.
    ''' </summary>
    Private Sub refreshThumbnails(ByVal inptID As Integer)
        ThumbnailControl1.clearThumbs()
        ThumbnailControl1.UseEditor = True
        ThumbnailControl1.thumbFolderPath = My.Application.Info.DirectoryPath & "\Images\"
        ThumbnailControl1.FolderPath = My.Application.Info.DirectoryPath & "\Images\" & inptID
        ThumbnailControl1.GenerateThumbs()

    End Sub

    ''' <summary>
    ''' Opens the student profile form in add mode (iID 0), then reloads the name list once that
    ''' modal form closes so the new student can be picked.
    ''' </summary>
    Private Sub addprofileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addprofileButton.Click
        Dim iStudentForm As New studentInfo
        Dim iDBObj As myDBClass
        iStudentForm.modifyFlag = False
        iStudentForm.iID = 0
        iStudentForm.ShowDialog()
        iDBObj = New myDBClass("briterio")
        iDBObj.fillDropList("select id,studentName from studentInfo order by studentName", Me.studentNameComboBox, True)
        iDBObj.close()
    End Sub
    ''' <summary>
    ''' The copy and database insert come first, so the grid and thumbnail refreshes that follow
    ''' show the new files.
    ''' </summary>
    Private Sub addScanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addScanButton.Click
        Call addImage(iID)
        Call refreshScanGrid(iID)
        Call refreshThumbnails(iID)
    End Sub
    ''' <summary>
    ''' Copies each chosen file into the student's Images\&lt;ID&gt;\ folder and records the
    ''' destination path, not the source, in studentScanFileInfo. Messages are suppressed so a
    ''' multi-file pick does not raise one box per file. For example, C:\scans\a.jpg for student 7
    ''' is recorded as ...\Images\7\a.jpg.
    ''' </summary>
    Private Sub addImage(ByVal inptID As String)
        Dim iZipPath As String
        Dim iFilename As String
        Dim iCopytoPath As String
        Dim iComObj As New commonFunctions
        picFileDialog.Multiselect = True
        picFileDialog.Filter = "All Picture files|*.jpg;*.gif;*.BMP;*.PDF;*.DOC;*.DOCX|JPEG (*.jpg)|*.jpg|Bitmap (*.BMP)|*.BMP|PDF (*.PDF)|*.PDF|Documents (*.DOC)|*.DOC;*.DOCX"
        If picFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim iFiles() As String = picFileDialog.FileNames
            For Each iFilename In iFiles
                iCopytoPath = My.Application.Info.DirectoryPath & "\Images\" & inptID & "\"
                iZipPath = iCopytoPath & Path.GetFileName(iFilename)
                iComObj.copyFile(iFilename, iCopytoPath)
                Call saveStudentScanInfo(iZipPath, False)
            Next

        End If

    End Sub
    ''' <summary>
    ''' The single-argument form reports the insert result in a message box.
    ''' </summary>
    Private Sub saveStudentScanInfo(ByVal inptPath As String)
        saveStudentScanInfo(inptPath, True)
    End Sub
    Private Sub saveStudentScanInfo(ByVal inptPath As String, ByVal inptMsgFlag As Boolean)
        Dim iRetMsg As String = ""
        Dim iQuery As String
        ' The description is saved as a single space; only the path has its single quotes doubled.
        iQuery = "insert into studentScanFileInfo (studentID,scanFileDescription,scanFilePath) values (" & IDText.Text & ",' ','" & Replace(inptPath, "'", "''") & "')"
        Dim iDBObj As New myDBClass("briterio")
        If iDBObj.insertQuery(iQuery) > 0 Then
            If inptMsgFlag Then
                iRetMsg = "Student Scan file insert  : Success"
                MsgBox(iRetMsg, MsgBoxStyle.Information, "Record Insert Successful")
            End If
        Else
            If inptMsgFlag Then
                iRetMsg = "Student Scan file insert :  Failed"
                MsgBox(iRetMsg, MsgBoxStyle.Critical, "Record Insert Failed")
            End If

        End If
        iDBObj.close()

    End Sub

    ''' <summary>
    ''' Rows are cleared before the refill so rows from earlier students do not accumulate. The
    ''' other handlers read the path from cell 2, the row ID from cell 3 and a selection mark from
    ''' cell 4, so the grid's columns must keep that layout.
    ''' </summary>
    Private Sub refreshScanGrid(ByVal inptID As Integer)
        Dim iDBObj As New myDBClass("briterio")
        scanDataGridView.Rows.Clear()
        iDBObj.fillDataGridView("select scanFileDescription,scanFilePath,ID from studentScanFileInfo where studentID=" & inptID, scanDataGridView, True)
        iDBObj.close()
    End Sub

    ''' <summary>
    ''' The returned flag is not used here, since zipFiles already shows its own success or error
    ''' message.
    ''' </summary>
    Private Sub zipScanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zipScanButton.Click
        Dim iFilename() As String
        Dim iRet As Boolean
        iFilename = getSelectedfiles()
        If iFilename Is Nothing Then
            MsgBox("Please Select Images to Zip....")
            Exit Sub
        End If
        iRet = zipFiles(iFilename, False)
    End Sub
    ''' <summary>
    ''' Compresses the given files into Images\&lt;iID&gt;.zip; student 42 gives ...\Images\42.zip.
    ''' emailButton looks for exactly this file, so zipping has to happen before emailing. Any
    ''' exception from Compress is shown and the function returns False.
    ''' </summary>
    Private Function zipFiles(ByVal inptFiles() As String, ByVal inptSilent As Boolean) As Boolean
        Dim iZip As ZipUtility
        Dim iZipfilename As String
        Dim iZipPath As String = My.Application.Info.DirectoryPath & "\Images\"
        iZipfilename = iID & ".zip"
        iZip = New ZipUtility
        Try
            iZip.Compress(inptFiles, iZipPath & iZipfilename)
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Zip Error")
            Return False
        End Try
        If Not inptSilent Then
            MsgBox("File Compression Completed..." & vbCr & iZipfilename & " Created in Folder : " & iZipPath, MsgBoxStyle.Information, "Zipping Files ")
        End If
        Return True

    End Function
    ''' <summary>
    ''' Collects the path of each grid row whose cell 4 holds a value other than Nothing. The array
    ''' has slots 0 to 50 and is not trimmed: filled slots come first, the rest stay Nothing, and no
    ''' marked rows gives Nothing. The write after the loop needs a free slot, so up to 50 marked
    ''' rows fit.
    ''' </summary>
    Private Function getSelectedfiles() As String()
        Dim iSno As Integer
        Dim i As Integer
        Dim iRow As DataGridViewRow
        Dim iFilename(50) As String
        iSno = 0
        For i = 0 To scanDataGridView.Rows.Count - 1
            iRow = scanDataGridView.Rows(i)
            If iRow.Cells(4).Value <> Nothing Then
                iFilename(iSno) = iRow.Cells(2).Value
                iSno = iSno + 1
            End If
        Next
        iFilename(iSno) = Nothing
        If iSno = 0 Then
            iFilename = Nothing
        End If
        Return iFilename

    End Function

    ''' <summary>
    ''' Each marked row is confirmed separately. If the file exists, it is deleted from disk
    ''' together with its row; if it is missing, only the row is offered for deletion. iSno counts
    ''' marked rows, not deletions, so declining every prompt still refreshes the grid.
    ''' </summary>
    Private Sub deleteSelImagesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteSelImagesButton.Click
        Dim i As Integer
        Dim iSno As Integer
        Dim iComObj As commonFunctions
        Dim iDBObj As myDBClass
        Dim iRow As DataGridViewRow
        Dim iFilePath As String
        iSno = 0
        iComObj = New commonFunctions
        iDBObj = New myDBClass("briterio")
        For i = 0 To scanDataGridView.Rows.Count - 1
            iRow = scanDataGridView.Rows(i)
            If iRow.Cells(4).Value <> Nothing Then
                iFilePath = iRow.Cells(2).Value
                If File.Exists(iFilePath) Then
                    If iComObj.confirmMsg("Delete Scanned File " & iFilePath & vbCr & "from Folder Are You Sure Y/N?") Then
                        File.Delete(iFilePath)
                        iDBObj.insertQuery("delete from studentScanFileInfo where id=" & iRow.Cells(3).Value)
                    End If
                Else
                    If iComObj.confirmMsg(iFilePath & "Scan File Does not Exist in Folder " & vbCr & "Want to Delete Entry Y/N?") Then
                        iDBObj.insertQuery("delete from studentScanFileInfo where id=" & iRow.Cells(3).Value)
                    End If
                End If
                iSno = iSno + 1
            End If
        Next
        iDBObj.close()
        If iSno = 0 Then
            MsgBox("Please Select Images to Delete......")
            Exit Sub
        End If
        Call refreshScanGrid(iID)
        Call refreshThumbnails(iID)
    End Sub

    ''' <summary>
    ''' Only visibility changes; the loaded student and iID stay as they are.
    ''' </summary>
    Private Sub nameRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nameRadioButton.CheckedChanged
        If nameRadioButton.Checked = True Then
            nameLabel.Visible = True
            studentNameComboBox.Visible = True
            IDLabel.Visible = False
            IDText.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only visibility changes; the loaded student and iID stay as they are.
    ''' </summary>
    Private Sub IDRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDRadioButton.CheckedChanged
        If IDRadioButton.Checked = True Then
            IDLabel.Visible = True
            IDText.Visible = True
            nameLabel.Visible = False
            studentNameComboBox.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Typed input is limited to digits (codes 48 to 57) and backspace (8), so the ID box normally
    ''' holds only a whole number.
    ''' </summary>
    Private Sub IDText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IDText.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Syncs the name combo to the typed ID, then reloads everything the way verifyStudent does.
    ''' For an ID with no studentInfo row, the form is still cleared and readAddressInfo then shows
    ''' Student Not Found.
    ''' </summary>
    Private Sub IDText_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles IDText.Validating
        Dim iComObj As New commonFunctions
        If IDText.Text = "" Then
            Exit Sub
        End If
        iComObj.selectComboItemForValue(studentNameComboBox, IDText.Text)
        iID = IDText.Text
        If iID = 0 Then
            Exit Sub
        End If
        Call clearForm()
        IDText.Text = iID
        readAddressInfo(iID)
        readAppDetails(iID)
        readStatus(iID)
        refreshScanGrid(iID)
        refreshThumbnails(iID)
        saveButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Email needs the zip that zipFiles names after iID. The selected college's ID and the student
    ''' ID are passed to the email form, which is disposed once its modal dialog closes.
    ''' </summary>
    Private Sub emailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emailButton.Click
        Dim Filepath As String
        Dim iComObj As New commonFunctions
        Dim iemailForm As sendEmailForm
        Filepath = My.Application.Info.DirectoryPath & "\Images\" & iID & ".zip"
        If Not File.Exists(Filepath) Then
            MsgBox("Please Compress file option before sending email", MsgBoxStyle.Exclamation, "Email Notification")
            Exit Sub
        End If
        iemailForm = New sendEmailForm
        iemailForm.collegeID = iComObj.getIDOfSelectedItem(Me.collegeCombo)
        iemailForm.studentID = iID
        iemailForm.ShowDialog()

        iemailForm.Dispose()
    End Sub
    ''' <summary>
    ''' Fee boxes accept digits, '.' and backspace. A second '.' can still be typed; feeValue then
    ''' stops at it, so "1.2.3" is saved as 1.2.
    ''' </summary>
    Private Sub AppFeeText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AppFeeText.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub AppFeePaidText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AppFeePaidText.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub courseFeeText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles courseFeeText.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub courseFeePaidText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles courseFeePaidText.KeyPress

        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only the first marked file is passed on, since getSelectedfiles places marked paths from
    ''' index 0.
    ''' </summary>
    Private Sub cropButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cropButton.Click
        Dim cropForm As New cropPicture
        Dim iFilename() As String
        iFilename = getSelectedfiles()
        If iFilename Is Nothing Then
            MsgBox("Please Select File to Crop")
            Exit Sub
        End If
        cropForm.imageFilename = iFilename(0)
        cropForm.ShowDialog()

    End Sub
End Class
