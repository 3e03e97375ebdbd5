''' <summary>
''' The mail contacts that sendEmailForm offers as senders, edited as CountryMasterEntry edits
''' countries.
''' </summary>
Public Class addEmailContacts

    Private Sub addEmailContacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ContactsTableAdapter.Fill(Me.BriterioDataSet.contacts)
        ' Mono's grid shows no rows that arrive after it is bound, and holds a blank new row:
        ' that row is dropped and the grid bound again.
        Me.ContactsBindingSource.CancelEdit()
        Me.DataGridView1.DataSource = Nothing
        Me.DataGridView1.DataSource = Me.ContactsBindingSource
        ' Mono loses rows typed into the grid's own new row: the screen keeps a blank row at the
        ' end to type in instead, and adds the next one when the last row is edited.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.BriterioDataSet.contacts.Rows.Add()
    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        If e.RowIndex = DataGridView1.Rows.Count - 1 Then Me.BriterioDataSet.contacts.Rows.Add()
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        Me.Validate()
        If BriterioDataSet.HasChanges Then
            ContactsBindingSource.EndEdit()
            ContactsTableAdapter.Update(BriterioDataSet.contacts)
        End If
    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        If MsgBox("Are You Sure that you Want to delete the Row?", MsgBoxStyle.YesNo, "Confirm dialog") = MsgBoxResult.Yes Then
            If DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow Then
                ContactsBindingSource.RemoveCurrent()
            End If
        End If
    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
End Class
