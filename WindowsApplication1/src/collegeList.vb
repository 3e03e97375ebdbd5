' Shows every college with its state and country in a grid, and lets the user print or preview
' that grid or open other forms for the selected row. On load, the company name is read from the
' registry and the grid is filled from the database. Both print paths call SetupThePrinting first,
' which builds the shared page printer that the PrintPage handler then draws from. Modify and
' commission report read the selected row's first cell, which holds the college id.
Imports System.Drawing.Printing
Public Class CollegeList
    ''' <summary>
    ''' Holds the grid printer built in SetupThePrinting and used by PrintPage; it is declared
    ''' without a type, so calls on it are resolved at run time.
    ''' </summary>
    Dim myDataGridViewPrinter

    Private Sub CollegeList_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub CollegeList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objFunctions As New tordaRio.commonFunctions
        Dim objRegistry As New tordaRio.myRegistry
        Dim objDB As tordaRio.myDBClass
        Dim strSQLQuery As String

        objRegistry.cAppName = "briterio"
        ' The stored company name is passed through decrypt64 before display; printed pages also
        ' take this label's text.
        Me.companyNameLabel.Text = objFunctions.decrypt64(objRegistry.ReadValueString("companyName"))
        objRegistry.Close()

        Me.DataGridView1.Rows.Clear()

        ' The inner joins keep only colleges whose stateID matches a state that in turn matches a
        ' country. The id comes first because the buttons below read cell 0.
        strSQLQuery = "select com.id,cm.countryName,sm.stateName,com.collegeName from collegeMaster com,countryMaster cm,stateMaster sm " & _
                " where sm.id=com.stateID and cm.ID=sm.countryID"

        objDB = New tordaRio.myDBClass("briterio")

        objDB.fillDataGridView(strSQLQuery, Me.DataGridView1)

     
        ' The connection is closed once the grid is filled, so the grid keeps no link to the
        ' database afterwards.
        objDB.close()

    End Sub


    Private Sub previewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previewButton.Click
        If SetupThePrinting() Then
            Dim MyPrintPreviewDialog As New PrintPreviewDialog
            MyPrintPreviewDialog.Document = PrintDocument1
            MyPrintPreviewDialog.ShowDialog()
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            Dim morePages As Boolean
            ' The same printer object is asked to draw on each page. A True result sets
            ' HasMorePages, so PrintDocument raises this event again for the next page.
            morePages = myDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If morePages Then e.HasMorePages = True
        Catch ex As Exception
            ' An error is only shown to the user; HasMorePages stays False, so printing ends after
            ' the current page.
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "caption", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As New PrintDialog
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = True
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False
        MyPrintDialog.PrinterSettings.DefaultPageSettings.Landscape = False

        ' Returning False on cancel stops both callers before they preview or print.
        If Not (MyPrintDialog.ShowDialog() = DialogResult.OK) Then
            Return False
        End If

        PrintDocument1.DocumentName = Me.headingLabel.Text
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Margins are in hundredths of an inch, so 10 gives a tenth of an inch on each side.
        PrintDocument1.DefaultPageSettings.Margins = New Margins(10, 10, 10, 10)

        Dim dlgResult As DialogResult

        dlgResult = MessageBox.Show("Do you want the report to be centered on the page", "InvoiceManager - Center on Page", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' The Yes and No branches differ only in the third constructor argument, True or False,
        ' which carries the user's centring choice.
        If dlgResult = Windows.Forms.DialogResult.Yes Then
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, True, True, Me.headingLabel.Text, New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = Me.companyNameLabel.Text
        Else
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, False, True, Me.headingLabel.Text, New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = Me.companyNameLabel.Text
        End If


        Return True
    End Function

    Private Sub printButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printButton.Click
        If SetupThePrinting() Then
            PrintDocument1.Print()
        End If
    End Sub
    Private Function verifyAdmin() As Boolean
        ' Grants admin only on an exact text match with "admin".
        If mainForm.userTypeLabel.Text = "admin" Then
            verifyAdmin = True
        Else
            verifyAdmin = False
        End If
    End Function

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub

    Private Sub modifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifyButton.Click
        If Me.DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select College to Modify..", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If


        Dim frm As New StateCollegeEntry

        ' The college id from the grid and modifyFlag tell the entry form to edit an existing
        ' record. ShowDialog keeps this list blocked until that form closes.
        frm.iID = Me.DataGridView1.CurrentRow.Cells(0).Value

        frm.modifyFlag = True

        frm.ShowDialog()
    End Sub

    Private Sub commissionReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles commissionReportButton.Click
        If Me.DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select College For Which You Need Report..", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If

        Dim frm As New collegeCommissionReport

        ' The commission report receives the selected college's id and opens modally.
        frm._collegeID = Me.DataGridView1.CurrentRow.Cells(0).Value

      
        frm.ShowDialog()
    End Sub
End Class
