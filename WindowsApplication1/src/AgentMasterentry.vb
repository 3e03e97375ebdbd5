''' <summary>
''' Edits the agentMaster table in a grid: loading fills the table and binds it through the shared
''' helper, Save writes pending changes through the table adapter, and Delete removes the current
''' row after a Yes/No prompt.
''' </summary>
Public Class AgentMasterentry

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub AgentMasterentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling comes first because the helper appends a blank row to the filled table and
        ' rebinds the grid.
        Me.AgentMasterTableAdapter.Fill(Me.BriterioDataSet.agentMaster)
        Dim fc As New briterioCommonFunctions
        fc.bindMasterGrid(Me.DataGridView1, Me.AgentMasterBindingSource, Me.BriterioDataSet.agentMaster)

    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' Validate and EndEdit commit the cell still being edited into the table, so HasChanges
        ' counts it.
        Me.Validate()
        Me.AgentMasterBindingSource.EndEdit()

        If Me.BriterioDataSet.HasChanges Then
            Me.AgentMasterTableAdapter.Update(BriterioDataSet.agentMaster)

        End If

    End Sub

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        Dim mResult As MsgBoxResult
        mResult = MsgBox("Are You Sure that you Want to delete the Row?", MsgBoxStyle.YesNo, "Confirm dialog")
        If mResult = MsgBoxResult.Yes Then
            ' The row is only removed in the dataset here; the database changes when Save runs
            ' Update.
            AgentMasterBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
End Class
