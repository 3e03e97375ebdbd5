''' <summary>
''' Lists students from the "briterio" database in a read-only grid, either every student with their
''' agent's name or, when reportType is "agent", only the students of agentID. refreshGrid reloads
''' the grid on load and after every delete or modify. Print and preview both go through
''' SetupThePrinting, which builds myDataGridViewPrinter; PrintDocument1_PrintPage then draws pages
''' from it, so setup must come before the document prints. The delete button is shown only to admin
''' users, and typing a letter in the grid jumps to a matching student name.
''' </summary>
Public Class studentInfoReport
    ''' <summary>
    ''' Declared without a type, so calls on it are late bound; SetupThePrinting assigns it and
    ''' PrintDocument1_PrintPage reads it.
    ''' </summary>
    Dim myDataGridViewPrinter ' Will use it to print our DataGridView
    ''' <summary>
    ''' "agent" filters the list by agentID; any other value lists all students. Set it before the
    ''' form loads, since Load calls refreshGrid.
    ''' </summary>
    Public reportType As String = "student"
    ''' <summary>
    ''' Read only when reportType is "agent".
    ''' </summary>
    Public agentID As Integer = 0
    Private Sub studentInfoReport_KeyPress(ByVal sender As Object, _
      ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' KeyPreview is on, so the form sees Escape before the grid does.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub


    Private Sub studentInfoReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As New tordaRio.commonFunctions
        Dim reg As New tordaRio.myRegistry
        reg.cAppName = "briterio"
        ' The company name is stored encoded under the "briterio" registry key and decoded before
        ' display.
        companyNameLabel.Text = c.decrypt64(reg.ReadValueString("companyName"))
        reg.Close()

        ' deleteButton_Click checks verifyAdmin again, so hiding the button is not the only check.
        If verifyAdmin() Then
            deleteButton.Visible = True
        Else
            deleteButton.Visible = False
        End If
        refreshGrid()
    End Sub

    Private Sub previewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previewButton.Click
        If SetupThePrinting() Then ' Display PrintPreviewDialog
            Dim MyPrintPreviewDialog As New PrintPreviewDialog
            MyPrintPreviewDialog.Document = PrintDocument1
            MyPrintPreviewDialog.ShowDialog()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' DrawDataGridView returns True while rows remain; setting HasMorePages makes
            ' PrintDocument1 raise PrintPage again for the next page.
            Dim more As Boolean = myDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If more = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception
            ' HasMorePages stays False after an error, so the print job ends on this page.
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "caption", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Hand)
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
        ' Set before the dialog opens, so landscape is the default the user sees.
        MyPrintDialog.PrinterSettings.DefaultPageSettings.Landscape = True

        ' landsacpe / default 

        If MyPrintDialog.ShowDialog <> DialogResult.OK Then Return False

        PrintDocument1.DocumentName = headingLabel.Text
        ' The chosen printer and its page settings are copied, then the margins are set to 10
        ' hundredths of an inch on each side.
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        PrintDocument1.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)

        If MessageBox.Show("Do you want the report to be centered on the page", _
            "InvoiceManager - Center on Page", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Only the third argument differs between the two branches: True here when the user
            ' answers Yes to centering, False in the other branch.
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

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub

    Private Function verifyAdmin() As Boolean

        If My.Forms.mainForm.userTypeLabel.Text = "admin" Then
            Return True
        End If
        Return False
    End Function

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        ' Cell 0 holds the student id from the query's first column.
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Student To Delete..", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If
        Dim id As Integer
        id = DataGridView1.CurrentRow.Cells(0).Value
        Dim c As New tordaRio.commonFunctions
        If verifyAdmin() Then
            If c.confirmMsg("Do You Want to Delete Txn : " & id) Then
                Dim dbClass As New tordaRio.myDBClass("briterio")
                Dim deletedCount1, deletedCount2 As Integer
                ' The student row is deleted first, then its education rows by studentID. For a
                ' student with three education records, the message would show 1 and 3.
                deletedCount1 = dbClass.insertQuery("delete from studentInfo where id=" & id)
                deletedCount2 = dbClass.insertQuery("delete from studentEducation where studentID=" & id)
                dbClass.close()
                MsgBox("Transaction Deleted.." & vbCr & "No. OF Student Record Deleted=" & deletedCount1 & vbCr & "No. Of Education Record Deleted=" & deletedCount2, MsgBoxStyle.Information, "Transaction Deletion")
                ' Reloads the grid so the deleted student leaves the list.
                refreshGrid()
            End If
        End If
    End Sub

    Private Sub refreshGrid()
        Dim myDbclass As New tordaRio.myDBClass("briterio")
        Dim qry As String
        ' Old rows are cleared first so fillDataGridView does not append to the last load.
        DataGridView1.Rows.Clear()
        DataGridView1.ReadOnly = True
        qry = "SELECT si.id,si.StudentName, si.Address1, si.PassportNo, si.dob,si.ContactNo, " _
            & "si.IELTSScore, si.CountryInterested, si.CourseInterested,si.Exp, a.agentName " _
            & "FROM studentInfo si, agentMaster a where si.agentID=a.ID order by si.studentName"
        If reportType = "agent" Then
            ' In agent mode the heading names the agent, and the query drops agentName, so
            ' agentColumn is hidden to match.
            headingLabel.Text = "Students Reffered by " & myDbclass.getStringFld("select agentName from agentMaster where id=" & agentID)
            qry = "SELECT si.id,si.StudentName, si.Address1, si.PassportNo, si.dob,si.ContactNo, " _
            & "si.IELTSScore, si.CountryInterested, si.CourseInterested,si.Exp " _
            & "FROM studentInfo si, agentMaster a where si.agentID=a.ID and si.agentID = " & agentID _
            & " order by si.studentName"
            DataGridView1.Columns("agentColumn").Visible = False
        End If
        myDbclass.fillDataGridView(qry, DataGridView1)
        myDbclass.close()

    End Sub

    Private Sub modifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifyButton.Click
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Student To Modify..", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If
        Dim tempIndex As Integer
        ' The row index is kept so the same position can be reselected after the grid reloads.
        tempIndex = DataGridView1.CurrentRow.Index
        Dim aForm As New studentInfo

        aForm.iID = DataGridView1.CurrentRow.Cells(0).Value
        aForm.modifyFlag = True
        ' ShowDialog blocks until the studentInfo form closes, so refreshGrid sees its changes.
        aForm.ShowDialog()
        refreshGrid()

        ' A student deleted in the dialog, or moved to another agent, leaves the list.
        If tempIndex < DataGridView1.Rows.Count Then
            DataGridView1.Rows(tempIndex).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(tempIndex).Cells(0)
        End If

    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        'search grid for match letter 
        Dim strName, strChar As String
        ' The range "A" to "z" also takes the few symbol characters that sit between the upper-
        ' and lower-case letters.
        If e.KeyChar >= "A" And e.KeyChar <= "z" Then
            Dim i As Integer
            strChar = e.KeyChar
            ' The loop stops one row before the last row of the grid.
            For i = 0 To DataGridView1.RowCount - 2
                ' Cell 1 is StudentName, the second column of the query.
                strName = DataGridView1.Rows(i).Cells(1).Value
                strName = strName.ToUpper
                ' Both sides are upper-cased, so pressing "m" matches "Mary". Rows are ordered by
                ' studentName, so the first match is the first such name in the list.
                If strName.Substring(0, 1) = strChar.ToUpper Then
                    DataGridView1.CurrentRow.Selected = False
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                    DataGridView1.Rows(i).Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub


End Class
