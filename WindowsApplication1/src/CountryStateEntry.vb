' Maintains the states of each country in a grid. Loading fills the country combo, and picking a
' country reloads the grid with that country's states sorted by name. Double-clicking a row stores
' its id in iID and turns the save button into "Update" mode. Saving then either inserts a state
' for the selected country or renames row iID, and resets to "Save" mode. Clicking column 2
' deletes a row after an admin check and a confirmation.
Imports tordaRio

Public Class CountryStateEntry
    ''' <summary>
    ''' Id of the row picked by double-click. It is read only in "Update" mode and is not cleared
    ''' after a save.
    ''' </summary>
    Dim iID As Integer
    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Close()
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        Dim sql$ = ""
        If stateText.Text.Length = 0 Then
            MsgBox("State Can not be Empty.....")
            stateText.Focus()
            Exit Sub
        End If
        Dim m As commonFunctions = New commonFunctions()
        Dim fc As briterioCommonFunctions = New briterioCommonFunctions()
        Dim msg$ = ""
        ' The button caption is the mode flag: "Save" inserts, and any other caption updates row
        ' iID.
        If saveButton.Text = "Save" Then
            ' The country ID comes from the combo text at save time. Single quotes are doubled so
            ' a name containing ' stays inside the SQL string literal.
            sql = "insert into stateMaster (countryID,stateName) values (" & fc.getCountryID(countryCombo.Text) & ",'" & stateText.Text.Replace("'", "''") & "')"
            msg = "Record Inserted Successfully......"
        Else
            ' Only stateName changes; the stored countryID is kept even if the combo now shows
            ' another country.
            sql = "update stateMaster set stateName='" & stateText.Text.Replace("'", "''") & "' where ID=" & iID
            msg = "Record Updated Successfully......"
        End If
        Dim myDb As myDBClass = New myDBClass("briterio")
        myDb.insertQuery(sql)
        MsgBox(msg, MsgBoxStyle.Information)
        myDb.close()
        ' Resetting the caption after the reload stops the next save from overwriting the same row
        ' again.
        Me.refreshDGV()
        stateText.Text = ""
        saveButton.Text = "Save"
    End Sub

    Private Sub CountryStateEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myDb As myDBClass = New myDBClass("briterio")
        myDb.fillDropList("select countryName from countrymaster", countryCombo)
        myDb.close()
    End Sub

    Private Sub countryCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryCombo.SelectedIndexChanged
        stateText.Text = ""
        saveButton.Text = "Save"
        refreshDGV()
    End Sub

    Private Sub refreshDGV()
        DataGridView1.Rows.Clear()
        Dim myDb As myDBClass = New myDBClass("briterio")
        Dim fc As briterioCommonFunctions = New briterioCommonFunctions()
        Dim sql$ = "select id,stateName from stateMaster where countryID =" & fc.getCountryID(countryCombo.Text) & " order by stateName"
        myDb.fillDataGridView(sql, DataGridView1)
        myDb.close()
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select State To Modify..", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If
        ' Cell 0 holds id and cell 1 holds stateName, matching the column order of refreshDGV's
        ' select.
        iID = DataGridView1.CurrentRow.Cells(0).Value
        stateText.Text = DataGridView1.CurrentRow.Cells(1).Value
        saveButton.Text = "Update"

    End Sub
    Private Function verifyAdmin() As Boolean
        ' Admin rights depend only on the text shown in mainForm's userTypeLabel.
        If mainForm.userTypeLabel.Text = "admin" Then
            Return True
        Else : Return False
        End If

    End Function

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Clicks in the id or name columns do nothing here.
        If e.ColumnIndex = 2 Then
            If DataGridView1.CurrentRow.Cells(0).Value = "" Then
                MsgBox("Please Select Student To Delete..", MsgBoxStyle.Exclamation, "Warning")
                Exit Sub
            End If
            Dim ID% = DataGridView1.CurrentRow.Cells(0).Value
            Dim m As commonFunctions = New commonFunctions()
            ' Non-admins get no message; the click is ignored.
            If verifyAdmin() Then
                If m.confirmMsg("Do You Want to Delete State : " & DataGridView1.CurrentRow.Cells(1).Value) Then
                    Dim db1 As myDBClass = New myDBClass("briterio")
                    Dim result% = db1.insertQuery("delete from stateMaster where ID=" & ID)
                    db1.close()
                    ' The value returned by insertQuery is shown as the count of deleted rows.
                    MsgBox("Record Deletion" & vbCr & "No. OF States/Cities  Deleted=" & result, MsgBoxStyle.Information, "Transaction Deletion")
                    Me.refreshDGV()
                End If
            End If
        End If
    End Sub
End Class
