''' <summary>
''' Maintains college records, each tied to a state within a country, in a database form. Picking a
''' country reloads the state list, and picking a state refills the grid with that state's colleges.
''' Choosing a grid row through the modify button or a double-click loads it into the text boxes via
''' readData and switches the save button to "Update". The caption then steers saveButton_Click
''' between an insert and an update keyed by iID. When modifyFlag is set before the form loads, the
''' form opens on the single record iID with country and state locked, and it closes after the save.
''' </summary>
Public Class StateCollegeEntry
    Public iID As Integer
    Dim iFlag = 0
    Public modifyFlag As Boolean = False
    Private Sub StateCollegeEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Country list is filled first in both modes, because readData must be able to find and
        ' select the record's country in it.
        Dim myDB As New tordaRio.myDBClass("briterio")
        myDB.fillDropList("select id,countryName from countrymaster", countryCombo, True)
        myDB.close()
        ' modifyFlag and iID are public so the caller can set them before showing the form; with
        ' modifyFlag True, iID must already hold an existing college id, or readData gets no row
        ' to split.
        If modifyFlag Then
            countryCombo.Enabled = False
            stateCombo.Enabled = False
            readData()
        Else
            clearForm()
        End If
    End Sub
    Private Sub updateStateCombo()
        ' iFlag is compared here but, within this form, only ever assigned 0, in readData.
        If iFlag = 1 Then
            Exit Sub
        End If
        Dim myDB As New tordaRio.myDBClass("briterio")
        Dim c As New tordaRio.commonFunctions
        ' The country's id comes from the selected combo item and is concatenated into the filter,
        ' so the state list always follows the country currently shown.
        Dim strSql As String = "select id,stateName from stateMaster where countryID=" & c.getIDOfSelectedItem(countryCombo)
        myDB.fillDropList(strSql, stateCombo, True)
        ' An empty Text after filling is taken to mean the country has no states; focus goes back
        ' to the country so another can be chosen.
        If stateCombo.Text = "" Then
            MsgBox("No State available for the Country " & countryCombo.Text & vbCrLf & " Please add State before Adding college", MsgBoxStyle.Critical, "College Info")
            countryCombo.Focus()
        End If
        myDB.close()
    End Sub
    Private Sub clearForm()
        ' Only the text fields and the save caption are reset; the combos, the grid and iID keep
        ' their values, so a fresh entry is saved under the state still selected.
        collegeText.Text = ""
        contactNameText.Text = ""
        email1Text.Text = ""
        email2Text.Text = ""
        email3Text.Text = ""
        email4Text.Text = ""
        email5Text.Text = ""
        address1Text.Text = ""
        address2Text.Text = ""
        CommissionText.Text = "0"
        ' Restoring "Save" is what makes the next click insert a new row rather than update iID.
        saveButton.Text = "Save"
    End Sub
    Private Sub countryCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryCombo.SelectedIndexChanged
        updateStateCombo()
    End Sub
    Private Sub refreshGrid()
        DataGridView1.Rows.Clear()
        Dim c As New tordaRio.commonFunctions
        Dim stateID As Integer = c.getIDOfSelectedItem(stateCombo)
        Dim myDB As New tordaRio.myDBClass("briterio")
        ' The id must stay the first column, as modifyButton_Click and the double-click handler
        ' read the record id from cell 0.
        Dim strSql As String = "select id,collegeName,contactName,commission from collegeMaster where stateID =" & stateID & " order by collegeName"
        myDB.fillDataGridView(strSql, DataGridView1)
        myDB.close()
    End Sub

    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Close()
    End Sub

    Private Function sqlText(ByVal value As String) As String
        ' Doubling each quote keeps the text inside its quoted SQL literal, e.g. O'Neil becomes
        ' O''Neil.
        Return Replace(value, "'", "''")
    End Function

    Private Function sqlNumber(ByVal value As String) As String
        ' Val reads only the leading number and turns anything else into 0, so "7.5%" saves as
        ' 7.5 and "abc" as 0; the percent sign is dropped first, as Val takes it for a type
        ' character. The invariant culture keeps '.' as the decimal mark in the SQL text
        ' whatever the user's locale.
        Return Val(value.Replace("%", "")).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        Dim strSQL As String = ""
        ' State is checked before the college name, so with both empty only the state message
        ' appears.
        If stateCombo.Text.Length = 0 Then
            MsgBox("State Name Can not be Empty.....")
            countryCombo.Focus()
            Exit Sub
        End If
        If collegeText.Text.Length = 0 Then
            MsgBox("College Name Can not be Empty.....")
            collegeText.Focus()
            Exit Sub
        End If
        Dim c As New tordaRio.commonFunctions
        Dim stateID As Integer = c.getIDOfSelectedItem(stateCombo)
        ' The caption is the only switch between insert and update; only readData sets it to
        ' "Update" and clearForm sets it back.
        If saveButton.Text = "Save" Then
            strSQL = "insert into collegeMaster (stateID,collegeName, contactName,contactEmail1,contactEmail2,contactEmail3,contactEmail4,contactEmail5,address1,address2,commission) values ("
            strSQL = strSQL & stateID & ",'"
            strSQL = strSQL & sqlText(collegeText.Text) & "','" & sqlText(contactNameText.Text) & "','"
            strSQL = strSQL & sqlText(email1Text.Text) & "','"
            strSQL = strSQL & sqlText(email2Text.Text) & "','"
            strSQL = strSQL & sqlText(email3Text.Text) & "','"
            strSQL = strSQL & sqlText(email4Text.Text) & "','"
            strSQL = strSQL & sqlText(email5Text.Text) & "','"
            strSQL = strSQL & sqlText(address1Text.Text) & "','"
            strSQL = strSQL & sqlText(address2Text.Text) & "',"
            strSQL = strSQL & sqlNumber(CommissionText.Text) & ")"
        Else
            strSQL = "update collegeMaster set stateID=" & c.getIDOfSelectedItem(stateCombo) & ","
            strSQL = strSQL & "collegeName='" & sqlText(collegeText.Text) & "',"
            strSQL = strSQL & "contactName='" & sqlText(contactNameText.Text) & "',"
            strSQL = strSQL & "contactEmail1='" & sqlText(email1Text.Text) & "',"
            strSQL = strSQL & "contactEmail2='" & sqlText(email2Text.Text) & "',"
            strSQL = strSQL & "contactEmail3='" & sqlText(email3Text.Text) & "',"
            strSQL = strSQL & "contactEmail4='" & sqlText(email4Text.Text) & "',"
            strSQL = strSQL & "contactEmail5='" & sqlText(email5Text.Text) & "',"
            strSQL = strSQL & "address1='" & sqlText(address1Text.Text) & "',"
            strSQL = strSQL & "address2='" & sqlText(address2Text.Text) & "',"
            strSQL = strSQL & "commission=" & sqlNumber(CommissionText.Text)
            ' The row to change is iID, set by readData's callers or by the form's opener, not by
            ' the grid's current row.
            strSQL = strSQL & " where ID=" & iID
        End If
        Dim myDB As New tordaRio.myDBClass("briterio")
        ' A positive return from insertQuery counts as success; the same message is used for
        ' updates.
        If myDB.insertQuery(strSQL) > 0 Then
            MsgBox("Record Saved successfully....", MsgBoxStyle.Information, "Record Insert")
        Else
            MsgBox("Record Insert Failed", MsgBoxStyle.Critical, "Error")
        End If
        myDB.close()
        ' The grid is reloaded for the still-selected state so the saved row shows, then the form
        ' returns to insert mode.
        refreshGrid()
        clearForm()
        modifyButton.Enabled = True
        ' In modify mode the form served a single record, so it closes once that record is saved.
        If modifyFlag Then
            Me.Close()
        End If
    End Sub

    Private Sub stateCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stateCombo.SelectedIndexChanged
        refreshGrid()
    End Sub
    Private Function verifyAdmin() As Boolean
        ' Exact, case-sensitive match against the main form's user-type label; any other text,
        ' including "Admin", gives False.
        If mainForm.userTypeLabel.Text = "admin" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub modifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifyButton.Click
        ' A state with no colleges leaves the grid without a current row.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The button stays disabled while a record is being edited and is enabled again only after
        ' a save.
        modifyButton.Enabled = False
        iID = DataGridView1.CurrentRow.Cells(0).Value
        readData()
    End Sub
    Private Sub readData()
        Dim c As New tordaRio.commonFunctions
        Dim myDB As New tordaRio.myDBClass("briterio")
        ' getSingleRow returns the selected fields joined by "*", so the split indices follow the
        ' select list: 0 is stateID and 10 is commission.
        Dim rowData As String = myDB.getSingleRow("select stateID,collegeName,contactName,contactemail1," &
                                                  "contactEmail2,contactEmail3,contactEmail4,contactEmail5,address1,address2,commission from collegeMaster where id=" & iID)
        Dim resultArray() As String = rowData.Split("*")
        Dim stateID As Integer = resultArray(0)
        collegeText.Text = resultArray(1)
        contactNameText.Text = resultArray(2)
        email1Text.Text = resultArray(3)
        email2Text.Text = resultArray(4)
        email3Text.Text = resultArray(5)
        email4Text.Text = resultArray(6)
        email5Text.Text = resultArray(7)
        address1Text.Text = resultArray(8)
        address2Text.Text = resultArray(9)
        CommissionText.Text = resultArray(10)
        saveButton.Text = "Update"
        ' The record stores only its state, so the country is looked up from statemaster to select
        ' both combos.
        Dim countryID As Integer = myDB.getStringFld("select countryID from statemaster where ID=" & stateID)
        myDB.close()
        ' The country is selected before the state because a country change rebuilds the state
        ' list through updateStateCombo; the state picked first would be lost.
        c.selectComboItemForValue(countryCombo, CStr(countryID))
        c.selectComboItemForValue(stateCombo, CStr(stateID))
        iFlag = 0
    End Sub

    Private Sub email1Text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles email1Text.Validating
        Dim c As New tordaRio.commonFunctions
        ' A failed check only shows a message and moves focus back; e.Cancel is left unset, and no
        ' value stored by this form records the failure.
        If Not c.IsValidEmail(email1Text.Text) Then
            MessageBox.Show("Please Enter a valid Email-Address 1", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            email1Text.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub email2Text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles email2Text.Validating
        Dim c As New tordaRio.commonFunctions
        If Not c.IsValidEmail(email2Text.Text) Then
            MessageBox.Show("Please Enter a valid Email-Address 2", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            email2Text.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub email3Text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles email3Text.Validating
        Dim c As New tordaRio.commonFunctions
        If Not c.IsValidEmail(email3Text.Text) Then
            MessageBox.Show("Please Enter a valid Email-Address 3", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            email3Text.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub email4Text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles email4Text.Validating
        Dim c As New tordaRio.commonFunctions
        If Not c.IsValidEmail(email4Text.Text) Then
            MessageBox.Show("Please Enter a valid Email-Address 4", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            email4Text.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub email5Text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles email5Text.Validating
        Dim c As New tordaRio.commonFunctions
        If Not c.IsValidEmail(email5Text.Text) Then
            MessageBox.Show("Please Enter a valid Email-Address 5", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            email5Text.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        ' Same path as the modify button: with no current row nothing happens, otherwise the row's
        ' id from cell 0 is loaded into the form for update.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        modifyButton.Enabled = False
        iID = DataGridView1.CurrentRow.Cells(0).Value
        readData()
    End Sub
End Class
