''' <summary>
''' The mail contacts that sendEmailForm offers as senders, edited as CountryMasterEntry edits
''' countries.
''' </summary>
Public Class addEmailContacts

    Private Sub addEmailContacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The contacts table is filled before it is handed to bindMasterGrid with the grid and
        ' binding source, so the grid opens on the saved contacts.
        Me.ContactsTableAdapter.Fill(Me.BriterioDataSet.contacts)
        Dim fc As New briterioCommonFunctions
        fc.bindMasterGrid(Me.DataGridView1, Me.ContactsBindingSource, Me.BriterioDataSet.contacts)
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' Validate and EndEdit commit the cell and row still being edited into the data set;
        ' without them the last typed value would not count as a change and HasChanges could miss
        ' it.
        Me.Validate()
        ContactsBindingSource.EndEdit()
        If BriterioDataSet.HasChanges Then
            ContactsTableAdapter.Update(BriterioDataSet.contacts)
        End If
    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        If MsgBox("Are You Sure that you Want to delete the Row?", MsgBoxStyle.YesNo, "Confirm dialog") = MsgBoxResult.Yes Then
            ' RemoveCurrent only removes the row from the data set; the database row goes when
            ' Save calls the adapter's Update.
            ContactsBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
End Class
