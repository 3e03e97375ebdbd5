Public Class AgentMasterentry

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub AgentMasterentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AgentMasterTableAdapter.Fill(Me.BriterioDataSet.agentMaster)
        ' Mono's grid shows no rows that arrive after it is bound, and holds a blank new row:
        ' that row is dropped and the grid bound again.
        Me.AgentMasterBindingSource.CancelEdit()
        Me.DataGridView1.DataSource = Nothing
        Me.DataGridView1.DataSource = Me.AgentMasterBindingSource
        ' Mono loses rows typed into the grid's own new row: the screen keeps a blank row at the
        ' end to type in instead, and adds the next one when the last row is edited.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.BriterioDataSet.agentMaster.Rows.Add()

    End Sub

    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        If e.RowIndex = DataGridView1.Rows.Count - 1 Then Me.BriterioDataSet.agentMaster.Rows.Add()
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        Me.Validate()

        If Me.BriterioDataSet.HasChanges Then
            Me.AgentMasterBindingSource.EndEdit()
            Me.AgentMasterTableAdapter.Update(BriterioDataSet.agentMaster)

        End If

    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        Dim mResult As MsgBoxResult
        mResult = MsgBox("Are You Sure that you Want to delete the Row?", MsgBoxStyle.YesNo, "Confirm dialog")
        If mResult = MsgBoxResult.Yes Then
            AgentMasterBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
End Class
