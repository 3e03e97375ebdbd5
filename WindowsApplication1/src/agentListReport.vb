''' <summary>
''' Shows every agent record in a read-only grid sorted by name, with the company name label filled
''' from a registry value passed through decrypt64. Selecting a row feeds its id to a delete, edit
''' or application-status action, each of which reloads or opens other forms. Printing first runs
''' SetupThePrinting, which builds a DataGridViewPrinter over the grid, and the PrintPage handler
''' then draws from that printer page by page. Delete is shown only when the main form reports an
''' admin user, and typing a letter in the grid jumps to the first agent whose name starts with it.
''' </summary>
Public Class agentListReport
    Private Sub agentListReport_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' KeyPreview lets the form see Esc before the focused control does.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Untyped and late-bound: it stays Nothing until SetupThePrinting succeeds, so PrintPage
    ''' depends on that call having run first.
    ''' </summary>
    Dim myDataGridViewPrinter

    Private Sub agentListReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cFuncs As New tordaRio.commonFunctions
        Dim objRegistry As New tordaRio.myRegistry
        objRegistry.cAppName = "briterio"
        companyNameLabel.Text = cFuncs.decrypt64(objRegistry.ReadValueString("companyName"))
        objRegistry.Close()
        ' Delete is visible only when mainForm's userTypeLabel reads exactly "admin".
        If verifyAdmin() = True Then
            deleteButton.Visible = True
        Else : deleteButton.Visible = False
        End If
        refreshGrid()
    End Sub

    Private Sub previewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previewButton.Click
        If SetupThePrinting() Then
            Dim MyPrintPreviewDialog As New PrintPreviewDialog
            MyPrintPreviewDialog.Document = PrintDocument1
            MyPrintPreviewDialog.ShowDialog()
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim more As Boolean
        Try
            ' DrawDataGridView returns True while rows remain; setting HasMorePages makes
            ' PrintDocument raise PrintPage again for the next page.
            more = myDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If more = True Then
                e.HasMorePages = True
            End If

        Catch ex As Exception
            ' The error is shown instead of escaping the print loop; HasMorePages stays False, so
            ' output stops after this page.
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "caption", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog()

        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = True
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        MyPrintDialog.PrinterSettings.DefaultPageSettings.Landscape = False

        ' On cancel the caller skips preview or printing, and any earlier printer object is left
        ' unchanged.
        If MyPrintDialog.ShowDialog <> DialogResult.OK Then
            Return False
        End If


        PrintDocument1.DocumentName = headingLabel.Text
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Set after copying the dialog's page settings, so these 10-hundredths-of-an-inch margins
        ' always override the chosen printer's margins.
        PrintDocument1.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)

        ' The answer sets only the third constructor argument; both branches are otherwise
        ' identical.
        If (MessageBox.Show("Do you want the report to be centered on the page", "InvoiceManager - Center on Page", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then

            ' Note that the parameter "True" stands for "centered on page"
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, True, True, headingLabel.Text, New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Blue, True)

            myDataGridViewPrinter.cCompanyName = companyNameLabel.Text
        Else
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, False, True, headingLabel.Text, New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = companyNameLabel.Text
        End If
        Return True
    End Function

    Private Sub printButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printButton.Click
        If SetupThePrinting() Then
            PrintDocument1.Print()
        End If
    End Sub


    Private Function verifyAdmin() As Boolean
        If (My.Forms.mainForm.userTypeLabel.Text = "admin") Then
            Return True
        Else : Return False
        End If
    End Function
    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        Dim id As Integer
        ' Column 0 holds the agent id from refreshGrid's query, so an empty value means no agent
        ' is selected.
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Agent To Delete..", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        Else
            id = DataGridView1.CurrentRow.Cells(0).Value
        End If

        Dim cFuncs As New tordaRio.commonFunctions
        ' Admin is checked again here, not only through the button's visibility at load time.
        If verifyAdmin() = True Then
            If cFuncs.confirmMsg("Do You Want to Delete Txn : " & id) = True Then
                Dim myDB As New tordaRio.myDBClass("briterio")
                ' Whatever insertQuery returns is reported to the user as the number of agent
                ' records deleted.
                Dim i = myDB.insertQuery("delete from agentMaster where id=" & id)
                myDB.close()
                MsgBox("Transaction Deleted.." & vbCr & "No. OF Agent Record Deleted=" & i, MsgBoxStyle.Information, "Transaction Deletion")
                ' Reloads the grid so the deleted agent disappears from it.
                refreshGrid()

            End If
        End If
    End Sub
    Private Sub refreshGrid()
        Dim myDB As New tordaRio.myDBClass("briterio")

        ' Existing rows are cleared before filling, so repeated refreshes do not stack duplicates.
        DataGridView1.Rows.Clear()
        DataGridView1.ReadOnly = True
        ' Column order matters: other handlers read Cells(0) as the id and Cells(1) as the agent
        ' name.
        myDB.fillDataGridView("SELECT id,agentName, Address1, city, phone FROM agentMaster order by agentName", DataGridView1)

        myDB.close()

    End Sub

    Private Sub modifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifyButton.Click
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Agent First...", MsgBoxStyle.Exclamation, "Warning")
        Else

            Dim fStudent As New studentInfoReport
            fStudent.reportType = "agent"
            fStudent.agentID = DataGridView1.CurrentRow.Cells(0).Value
            fStudent.ShowDialog()
            ' Runs after the modal dialog closes, so edits made there show up in the grid.
            refreshGrid()
        End If
    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub

    Private Sub visaStatusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles visaStatusButton.Click
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Agent First...", MsgBoxStyle.Exclamation, "Warning")
        Else
            Dim fStudent As New studentApplStatusReport
            fStudent.reportType = "agent"
            fStudent.AgentID = DataGridView1.CurrentRow.Cells(0).Value
            fStudent.ShowDialog()

        End If
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Only characters from "A" through "z" are handled; any other key leaves the selection
        ' unchanged.
        If e.KeyChar >= "A" And e.KeyChar <= "z" Then
            Dim student As String = e.KeyChar
            Dim currStudent As String
            Dim j As Integer
            ' The loop stops before the grid's last row.
            For j = 0 To DataGridView1.RowCount - 2
                currStudent = DataGridView1.Rows(j).Cells(1).Value
                currStudent = currStudent.ToUpper
                ' Both sides are uppercased, so pressing "b" or "B" matches "Brown". Because rows
                ' are sorted by agentName, the first match is the alphabetically first agent with
                ' that initial.
                If currStudent.Substring(0, 1) = student.ToUpper Then
                    DataGridView1.CurrentRow.Selected = False
                    ' Setting CurrentCell moves the current row to the match; the old row is
                    ' deselected first so only one row stays highlighted.
                    DataGridView1.CurrentCell = DataGridView1.Rows(j).Cells(0)
                    DataGridView1.Rows(j).Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub
End Class
