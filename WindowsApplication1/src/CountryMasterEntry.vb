''' <summary>
''' Shows the country master table in an editable grid and keeps its edits in the dataset until Save
''' writes them back to the database. Loading fills the dataset before binding the grid. Save
''' commits pending edits and calls the table adapter only when something changed. Delete removes
''' the current row after the user confirms.
''' </summary>
Public Class CountryMasterEntry

    Private Sub CountryMasterEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CountryMasterTableAdapter.Fill(Me.BriterioDataSet.countryMaster)
        Dim fc As New briterioCommonFunctions
        fc.bindMasterGrid(Me.DataGridView1, Me.CountryMasterBindingSource, Me.BriterioDataSet.countryMaster)

    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' Validate commits an open cell edit and EndEdit the row's edit, so HasChanges sees both.
        Me.Validate()
        CountryMasterBindingSource.EndEdit()
        If (BriterioDataSet.HasChanges) Then
            ' Update writes the dataset's added, changed and deleted rows back to the database.
            CountryMasterTableAdapter.Update(BriterioDataSet.countryMaster)
        End If

    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        Dim MsgBoxVar As MsgBoxResult
        MsgBoxVar = MsgBox("Are You Sure that you Want to delete the Row?", MsgBoxStyle.YesNo, "Confirm dialog")
        If (MsgBoxVar = MsgBoxResult.Yes) Then
            ' With no current row, or on the grid's blank new-entry row, nothing is removed. The
            ' removal stays in the dataset until Save.
            If DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow Then
                CountryMasterBindingSource.RemoveCurrent()
            End If
        End If

    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
End Class
