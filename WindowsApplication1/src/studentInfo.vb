' Windows form for entering, finding, editing and deleting one student record and up to five
' education rows, all stored through tordaRio.myDBClass against the "briterio" source. Typing a
' name searches studentInfo by prefix and shows the matches in lookupListBox. Picking one sets iID
' and sFlag, and leaving the name box then loads the record and the education grid and switches
' saveButton to Update. The button's caption decides between an INSERT and an UPDATE built from
' the controls, after which the student's education rows are deleted and rewritten from the grid.
' A caller may set iID and modifyFlag before showing the form to open a record directly, lock the
' name, and close after saving.
Imports System.IO
Imports tordaRio

Public Class studentInfo

    ''' <summary>
    ''' ID of the loaded student, where 0 means none. It is set by the caller, by a lookup pick, or
    ''' by MAX(ID) after an insert, and it is the key used for saving education rows and for delete.
    ''' </summary>
    Public iID As Integer
    ''' <summary>
    ''' True only between a lookup pick and the TextChanged that writing the picked name causes, so
    ''' that change does not start a new search.
    ''' </summary>
    Private iselFromLookup As Boolean = False
    ''' <summary>
    ''' True once a record is chosen (from the lookup or from iID at load) and until the name box's
    ''' Leave reloads it; while True, search does nothing. Cleared by clearForm and after that
    ''' reload.
    ''' </summary>
    Private sFlag As Boolean = False
    ''' <summary>
    ''' Set by the caller to edit one existing record: the name lookup is turned off, the name box
    ''' is locked, and the form closes after saving.
    ''' </summary>
    Public modifyFlag As Boolean = False
    ''' <summary>
    ''' True while the pointer is over or pressing exitButton, so the name box's Leave check is
    ''' skipped when focus moves toward Exit.
    ''' </summary>
    Private IsExiting As Boolean = False

    ''' <summary>
    ''' Shows the chosen picture at once and keeps its full path in photoText; the path, not the
    ''' image, is what saving stores in imgurl.
    ''' </summary>
    Private Sub SImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SImage.Click
        Dim myImage As Image

        picFileDialog.Filter = "All Picture files|*.jpg;*.gif;*.BMP|JPEG (*.jpg)|*.jpg|Bitmap (*.BMP)|*.BMP"
        If picFileDialog.ShowDialog = DialogResult.OK Then
            myImage = Image.FromFile(picFileDialog.FileName)
            SImage.Image = myImage
            photoText.Text = picFileDialog.FileName
        End If

    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click

        Dim xQuery As String = ""
        Dim myDB As tordaRio.myDBClass
        Dim cmn As New commonFunctions
        Dim msg As String = ""
        ' The caption is the mode switch: "Save" inserts a new row, and any other caption (set to
        ' "Update" when a record is loaded) updates the row whose ID is in IDText.
        If saveButton.Text = "Save" Then
            xQuery = "insert into studentInfo (studentName,Address1,Address2,City,passportNo,gender,dob,emailID,contactno,ieltsScore,countryInterested,courseInterested,exp,imgurl,agentID"
            xQuery += ") values ("
            xQuery += "'" & sqlText(Me.studentNameText.Text) & "',"
            xQuery += "'" & sqlText(Me.address1Text.Text) & "','" & sqlText(Me.address2Text.Text) & "','" & sqlText(Me.cityText.Text) & "','" & sqlText(Me.passportNoText.Text) & "'," & getGender() & ","
            ' Gender and the agent ID are written unquoted as numbers, the date is the picker's
            ' display text in quotes, and ieltsScore goes through sqlNumber so an empty box
            ' becomes 0.
            xQuery += "'" & Me.dobDateTimePicker.Text & "','" & sqlText(Me.emailText.Text) & "','" & sqlText(Me.contactNoText.Text) & "'," & sqlNumber(Me.ieltsScoreText.Text) & ",'" & sqlText(Me.countryCombo.Text) & "','" & sqlText(Me.courseNameText.Text) & "','" & sqlText(Me.expText.Text) & "','" & sqlText(Me.photoText.Text) & "'," & cmn.getIDOfSelectedItem(Me.agentCombo)
            xQuery += ")"
            msg = "Record Inserted Successfully......"
        Else
            xQuery = "update studentInfo set studentName='" & sqlText(Me.studentNameText.Text) & "',"
            xQuery = xQuery & "address1='" & sqlText(Me.address1Text.Text) & "',"
            xQuery = xQuery & "address2='" & sqlText(Me.address2Text.Text) & "',"
            xQuery = xQuery & "city='" & sqlText(Me.cityText.Text) & "',passportNo='" & sqlText(Me.passportNoText.Text) & "',"
            xQuery = xQuery & "gender=" & getGender() & ",dob='" & Me.dobDateTimePicker.Text & "',emailID='" & sqlText(Me.emailText.Text) & "',contactNo='" & sqlText(Me.contactNoText.Text) & "',"
            xQuery = xQuery & "ieltsScore=" & sqlNumber(Me.ieltsScoreText.Text) & ",countryInterested='" & sqlText(Me.countryCombo.Text) & "',courseInterested='" & sqlText(Me.courseNameText.Text) & "',"
            xQuery = xQuery & "exp='" & sqlText(expText.Text) & "',imgURL='" & sqlText(photoText.Text) & "',agentID=" & cmn.getIDOfSelectedItem(agentCombo) & " where ID=" & IDText.Text
            msg = "Record Updated Successfully......"

        End If

        myDB = New tordaRio.myDBClass("briterio")
        myDB.insertQuery(xQuery)
        If saveButton.Text = "Save" Then
            ' The new row's ID is read back as the largest ID in the table and kept in iID, so the
            ' education rows saved next and a later delete use it.
            iID = myDB.getStringFld("SELECT MAX(ID) FROM studentInfo")
            msg = msg & "New Student Id is " & iID
        End If
        myDB.close()
        ' Runs in both modes; in Update mode iID still holds the ID chosen at load or from the
        ' lookup.
        saveEducationInfo(iID)

        MsgBox(msg, MsgBoxStyle.Information)
        ' A form opened to modify one record closes after saving; otherwise it resets for the next
        ' entry.
        If modifyFlag Then
            Me.Close()
        Else
            clearForm()
        End If

    End Sub

    ''' <summary>
    ''' Returns 0 for male and 1 otherwise; updateField reads "0" back as male and anything else as
    ''' female.
    ''' </summary>
    Private Function getGender() As Integer

        If maleRadio.Checked Then
            getGender = 0
        Else
            getGender = 1
        End If

    End Function

    ''' <summary>
    ''' Appending "" turns Nothing into an empty string, and each single quote is doubled so it
    ''' survives inside a quoted SQL literal, e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Function sqlText(ByVal value As Object) As String
        Return CStr(value & "").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Val reads leading digits with a '.' decimal point regardless of culture, and the result is
    ''' printed invariantly: "6.5" gives 6.5, "7x" gives 7, and "" or Nothing gives 0.
    ''' </summary>
    Private Function sqlNumber(ByVal value As Object) As String
        Return Val(CStr(value & "")).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the form and fills the country and agent lists before any record is loaded, so the
    ''' country text and agent selection set by updateField have items to match.
    ''' </summary>
    Private Sub studentInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearForm()

        Dim myDB As New tordaRio.myDBClass("briterio")

        myDB.fillDropList("select countryName from countrymaster", countryCombo)
        myDB.fillDropList("select id,agentName from agentmaster", agentCombo, True)
        myDB.close()

        lookupListBox.Visible = False

        ' A caller-supplied iID opens that record at once in Update mode; sFlag is set so search
        ' stays off for the name box.
        If iID > 0 Then
            IDText.Text = iID
            updateField(iID)
            ReadEducation(iID)
            saveButton.Text = "Update"
            deleteButton.Visible = True
            sFlag = True
            If modifyFlag Then
                studentNameText.Enabled = False
            End If
        Else
            addBlankRowsToGrid()
        End If

    End Sub

    Private Sub search(ByVal inptID As String)

        ' Skipped while a record is already chosen, so filling the name from a lookup pick or a
        ' load does not search again.
        If sFlag Then Exit Sub

        Dim myDB As New tordaRio.myDBClass("briterio")
        Dim xQuery As String
        ' Case-insensitive prefix match: the typed text is upper-cased and compared with
        ' UCase(studentName) using LIKE, so "an" matches both "Ann" and "ANDREW".
        xQuery = "select ID,studentName from studentInfo where UCase(studentName) Like '" & sqlText(UCase(inptID)) & "%%'"

        Dim i As Integer
        Dim recList() As String

        lookupListBox.Items.Clear()

        recList = myDB.runQuery(xQuery)
        myDB.close()
        i = 0
        ' Each entry is "ID*name" and is shown as "ID>name" (e.g. "12*Ann" becomes "12>Ann") so
        ' the pick handler can split it back. Reading stops at the first Nothing entry.
        For Each l As String In recList
            If l = Nothing Then
                Exit For
            End If
            Dim sInfo As String()
            sInfo = l.Split("*")
            lookupListBox.Items.Add(sInfo(0) & ">" & sInfo(1))
            i = i + 1
        Next

        If i > 0 Then
            lookupListBox.Visible = True
        End If
        ' With no matches the list is hidden and iID cleared, so leaving the name box treats the
        ' entry as a new student.
        If i = 0 Then
            lookupListBox.Visible = False
            iID = 0
        End If

    End Sub

    ''' <summary>
    ''' Splits "ID&gt;name", stores the ID in both IDText and iID, and writes the name back without
    ''' the prefix. iselFromLookup absorbs the resulting TextChanged, and sFlag tells the name box's
    ''' Leave to load the full record.
    ''' </summary>
    Private Sub lookupListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lookupListBox.SelectedIndexChanged
        If lookupListBox.Text = "" Then
            Exit Sub
        End If

        Dim s() As String = lookupListBox.Text.Split(">")
        lookupListBox.Visible = False
        IDText.Text = s(0)
        iID = s(0)
        iselFromLookup = True
        studentNameText.Text = s(1)
        sFlag = True

    End Sub

    Private Sub exitButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitButton.MouseEnter
        IsExiting = True
    End Sub

    Private Sub exitButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitButton.MouseLeave
        IsExiting = False
    End Sub

    Private Sub exitButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles exitButton.MouseDown
        IsExiting = True
    End Sub

    ''' <summary>
    ''' Skipped in modify mode and when heading for Exit. Otherwise an empty name only shows a
    ''' warning and does not keep focus here.
    ''' </summary>
    Private Sub studentNameText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles studentNameText.Leave
        If modifyFlag Then Exit Sub

        If IsExiting Then Exit Sub
        If studentNameText.Text = "" Then
            MsgBox("Student Name Can not be Empty...")
            Exit Sub
        End If

        ' Without a chosen record the form stays in insert mode. With one, the record and its
        ' education rows load, the form switches to Update, and sFlag is cleared so typing
        ' searches again.
        If iID = 0 Or Not sFlag Then
            Me.saveButton.Text = "Save"
            deleteButton.Visible = False
            Exit Sub
        Else
            IDText.Text = iID
            updateField(iID)
            ReadEducation(iID)
            saveButton.Text = "Update"
            deleteButton.Visible = True
            sFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke runs a fresh prefix search unless the change came from a lookup pick, in
    ''' which case only the flag is reset.
    ''' </summary>
    Private Sub studentNameText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentNameText.TextChanged
        If modifyFlag Then Exit Sub

        If studentNameText.Text.Length = 0 Then
            lookupListBox.Visible = False
            Exit Sub
        End If

        If Not iselFromLookup Then
            search(studentNameText.Text)
        Else
            iselFromLookup = False
        End If

    End Sub

    ''' <summary>
    ''' Fields arrive as one "*"-separated string per row, in the same order as the select list, so
    ''' recInfo indexes 0 to 14 must follow that column order.
    ''' </summary>
    Private Sub updateField(ByVal inptID As Integer)
        Dim myDB As New tordaRio.myDBClass("briterio")
        Dim xQuery As String
        xQuery = "select studentName,Address1,Address2,City,passportNo,gender,dob,emailID,contactno,ieltsScore,countryInterested,courseInterested,exp,imgurl,agentID from studentInfo where ID=" & inptID
        Dim recList() As String = myDB.runQuery(xQuery)
        myDB.close()
        Dim sInfo As String = ""

        For Each l As String In recList
            sInfo = l
            If sInfo = Nothing Then
                Exit For
            End If
            Dim recInfo() As String
            recInfo = Split(sInfo, "*")
            studentNameText.Text = recInfo(0)
            address1Text.Text = recInfo(1)
            address2Text.Text = recInfo(2)
            cityText.Text = recInfo(3)
            passportNoText.Text = recInfo(4)
            If recInfo(5) = "0" Then
                maleRadio.Checked = True
            Else
                femaleRadio.Checked = True
            End If
            ' dob is put back as text, matching how it was saved from the picker's Text.
            dobDateTimePicker.Text = recInfo(6)
            emailText.Text = recInfo(7)
            contactNoText.Text = recInfo(8)
            ieltsScoreText.Text = recInfo(9)
            countryCombo.Text = recInfo(10)
            courseNameText.Text = recInfo(11)
            expText.Text = recInfo(12)
            photoText.Text = recInfo(13)
            ' The photo loads only for a non-empty path that exists; photoText keeps the path
            ' either way. A student without one shows none.
            SImage.Image = Nothing
            If Trim(recInfo(13)) <> "" Then
                If File.Exists(recInfo(13)) Then
                    Dim newImage As Image = Image.FromFile(recInfo(13))
                    SImage.Image = newImage
                End If
            End If
            Dim cmn As New commonFunctions
            ' recInfo(14) is the stored agentID and is passed to selectComboItemForValue to pick
            ' the matching agent.
            cmn.selectComboItemForValue(agentCombo, recInfo(14))

        Next
    End Sub

    ''' <summary>
    ''' Resets the fields to their defaults (ID 0, male, score 0, no photo) and the grid to five
    ''' empty rows.
    ''' </summary>
    Private Sub clearForm()

        IDText.Text = "0"
        sFlag = False
        studentNameText.Text = ""
        address1Text.Text = ""
        address2Text.Text = ""
        cityText.Text = ""
        passportNoText.Text = ""
        maleRadio.Checked = True
        ' Today, or the picker's MaxDate once today is past it, since a later value throws.
        dobDateTimePicker.Value = If(Today > dobDateTimePicker.MaxDate, dobDateTimePicker.MaxDate, Today)
        emailText.Text = ""
        contactNoText.Text = ""
        ieltsScoreText.Text = "0"
        courseNameText.Text = ""
        expText.Text = ""
        photoText.Text = ""
        iselFromLookup = False
        SImage.Image = Nothing
        DataGridView1.Rows.Clear()
        addBlankRowsToGrid()
    End Sub

    ''' <summary>
    ''' Asks commonFunctions.confirmMsg first. Only when it returns True are the student row and
    ''' then all its education rows removed and the form cleared.
    ''' </summary>
    Private Sub deleteStudent(ByVal inptID As Integer)

        Dim cmn As New commonFunctions
        Dim xQuery As String
        If cmn.confirmMsg("Do You Want To delete Complete Student Record?") Then
            Dim myDB As New tordaRio.myDBClass("briterio")
            xQuery = "delete from studentInfo where ID=" & inptID
            myDB.insertQuery(xQuery)
            xQuery = "delete from studentEducation where studentID=" & inptID
            myDB.insertQuery(xQuery)
            myDB.close()
            clearForm()
        End If

    End Sub

    ''' <summary>
    ''' The grid is cleared before it is filled from the four education columns, then made editable
    ''' and padded to five rows so saveEducationInfo can read rows 0 to 4.
    ''' </summary>
    Private Sub ReadEducation(ByVal inptID As Integer)
        Dim myDB As New tordaRio.myDBClass("briterio")
        Dim xQuery As String

        DataGridView1.Rows.Clear()
        xQuery = "select classDesc,classYear,PercentMarks,engMarks from studentEducation where studentID=" & inptID
        myDB.fillDataGridView(xQuery, DataGridView1)
        myDB.close()
        DataGridView1.ReadOnly = False
        addBlankRowsToGrid()
    End Sub

    ''' <summary>
    ''' Replaces the student's whole education set: every existing row for inptID is deleted first,
    ''' then grid rows 0 through 4 are inserted with one statement each.
    ''' </summary>
    Private Sub saveEducationInfo(ByVal inptID As Integer)
        Dim myDB As New tordaRio.myDBClass("briterio")
        Dim xQuery As String
        Dim rowCount As Integer
        xQuery = "delete from studentEducation where studentID=" & inptID
        myDB.insertQuery(xQuery)
        xQuery = ""

        rowCount = 0

        Do
            ' Rows whose first cell (the class description) is empty or unset are skipped, so
            ' blank padding rows are not stored.
            If DataGridView1.Rows(rowCount).Cells(0).Value <> "" Then
                xQuery = xQuery & "insert into studentEducation (studentID,classDesc,classYear,PercentMarks,engMarks) values (" & inptID & ",'"
                xQuery = xQuery & sqlText(DataGridView1.Rows(rowCount).Cells(0).Value) & "',"
                ' classYear is written as a number through sqlNumber; the percent and English
                ' marks are stored as quoted text.
                xQuery = xQuery & sqlNumber(DataGridView1.Rows(rowCount).Cells(1).Value) & ",'" & sqlText(DataGridView1.Rows(rowCount).Cells(2).Value) & "','"
                xQuery = xQuery & sqlText(DataGridView1.Rows(rowCount).Cells(3).Value) & "')"
                myDB.insertQuery(xQuery)
            End If
            xQuery = ""
            rowCount = rowCount + 1
        Loop While rowCount <= 4

        myDB.close()

    End Sub

    ''' <summary>
    ''' Adds rows until the grid has five. From 2 rows the loop runs r = 2 to 4 and adds three; from
    ''' 5 or more it adds none.
    ''' </summary>
    Private Sub addBlankRowsToGrid()
        Dim r As Integer
        For r = DataGridView1.Rows.Count To 4
            DataGridView1.Rows.Add()
        Next
    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        deleteStudent(Me.iID)

    End Sub

    ''' <summary>
    ''' Lets through digits (48-57), the decimal point (46) and backspace (8); every other key is
    ''' swallowed.
    ''' </summary>
    Private Sub ieltsScoreText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ieltsScoreText.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Scores above 9 are rejected and focus returns to the box; 9 itself and a blank box (Val
    ''' gives 0) pass.
    ''' </summary>
    Private Sub ieltsScoreText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ieltsScoreText.Leave
        If Val(Me.ieltsScoreText.Text) > 9 Then
            MsgBox("Invalid IELTS Score...Try again", MsgBoxStyle.Exclamation, "Control Validation")
            Me.ieltsScoreText.Focus()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Allows digits, space (32) and backspace (8) only.
    ''' </summary>
    Private Sub contactNoText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles contactNoText.KeyPress
        If Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) = 32 Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When commonFunctions.IsValidPassportNo rejects the text, a message is shown and focus is
    ''' sent back to the box.
    ''' </summary>
    Private Sub passportNoText_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles passportNoText.Validating
        Dim cmn As New commonFunctions
        If cmn.IsValidPassportNo(passportNoText.Text) Then
            Exit Sub
        Else
            MsgBox("Passport No is not valid", MsgBoxStyle.Critical, "Passport No Validation")
            Me.passportNoText.Focus()
        End If

    End Sub

End Class
