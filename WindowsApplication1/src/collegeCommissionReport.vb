''' <summary>
''' Builds and prints a commission report for one college, limited to the session month chosen in
''' the combo box. Load reads the company name from the registry, fills the session list, appends
''' the college name to the heading and builds the grid. refreshGrid turns query rows into grid
''' rows, works out each row's commission and ends with a totals row. Both print buttons call
''' SetupThePrinting first, which configures PrintDocument1 and creates myDataGridViewPrinter.
''' PrintPage depends on that object, so setup must succeed before any page is drawn.
''' </summary>
Public Class collegeCommissionReport
    ''' <summary>
    ''' Declared without a type, so its members are late-bound. It is replaced on every successful
    ''' setup, so each print job starts with a new printer built from the current grid and heading.
    ''' </summary>
    Private myDataGridViewPrinter
    ''' <summary>
    ''' The caller must set this before the form loads. At zero or below, Load skips the database
    ''' and the grid stays empty.
    ''' </summary>
    Public _collegeID As Integer = 0
    Private Sub collegeCommissionReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myF As New tordaRio.commonFunctions
        Dim myR As New tordaRio.myRegistry
        myR.cAppName = "briterio"
        companyNameLabel.Text = myF.decrypt64(myR.ReadValueString("companyName"))
        myR.Close()

        If (_collegeID > 0) Then
            Dim myD As New tordaRio.myDBClass("briterio")

            ' Grouping by month and year gives one entry per month, formatted like "June-2015".
            ' refreshGrid compares its formatted dates against these strings.
            myD.fillDropList("select format(max(collegeSession),'MMMM-yyyy') from studentApplDetail group by month(collegeSession),year(collegeSession)", sessionComboBox)
            ' Appended rather than assigned, so the designer text of the label stays in front of
            ' the college name.
            headingLabel.Text += myD.getStringFld("select collegename from collegeMaster where id=" & _collegeID)

            myD.close()
            refreshGrid()
        End If

    End Sub

    Private Sub previewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previewButton.Click

        If Not SetupThePrinting() Then Exit Sub


        Dim MyPrintPreviewDialog As New System.Windows.Forms.PrintPreviewDialog
        MyPrintPreviewDialog.Document = PrintDocument1
        MyPrintPreviewDialog.ShowDialog()

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            Dim more As Boolean
            ' When DrawDataGridView returns true, setting HasMorePages makes PrintDocument1 raise
            ' PrintPage again for the next page. Because it is left false otherwise, the job ends
            ' after the last page.
            more = myDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If more = True Then
                e.HasMorePages = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, _
            "caption", MessageBoxButtons.OK, _
            MessageBoxIcon.Error)
        End Try

    End Sub


    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = True
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False

        'if you do not do all of the above, you may get exceptions
        MyPrintDialog.PrinterSettings.DefaultPageSettings.Landscape = False
        ' A cancelled dialog leaves PrintDocument1 and the grid printer unchanged, and both
        ' callers then exit.
        If (MyPrintDialog.ShowDialog <> DialogResult.OK) Then Return False
        PrintDocument1.DocumentName = headingLabel.Text
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Margins are in hundredths of an inch, so 10 gives a tenth of an inch on each side.
        PrintDocument1.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)

        ' Define the MyDataGridViewPrinter
        If MessageBox.Show("Do you want the report to be centered on the page", "InvoiceManager - Center on Page", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The third argument selects centred layout; the two branches differ only in that
            ' value.
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, True, True, headingLabel.Text, New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = companyNameLabel.Text
        Else
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, False, True, headingLabel.Text, New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = companyNameLabel.Text
        End If

        Return True

    End Function

    Private Sub printButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printButton.Click

        If Not SetupThePrinting() Then Exit Sub
        ' Print the page
        PrintDocument1.Print()

    End Sub
    Private Sub refreshGrid()
        Dim myQuery As String

        ' Removes the previous session's rows, including its totals row, before the new rows are
        ' added.
        DataGridView1.Rows.Clear()

        myQuery = "select sd.collegesession,si.studentName,si.dob,sd.courseFee,sd.courseFeePaid,com.commission from studentApplDetail sd,studentinfo si,collegeMaster com where  sd.studentID=si.ID and sd.collegeID=com.id and sd.collegeID=" & _collegeID
        Dim myDB As New tordaRio.myDBClass("briterio")
        Dim myRows() As String
        DataGridView1.ReadOnly = True
        ' Each returned string holds one row's fields joined by "*". A Nothing entry marks the end
        ' of the data.
        myRows = myDB.runQuery(myQuery)
        myDB.close()

        Dim myF As New tordaRio.commonFunctions
        Dim rowParts() As String

        Dim sDate As String
        Dim totSessionFee As Integer = 0
        Dim totSessionFeePaid As Integer = 0
        Dim totCommission As Double = 0
        Dim row, sessionFee, sessionFeePaid As Integer
        Dim commissionForSession As Double
        Dim c As String
        For Each c In myRows

            If (c = Nothing) Then Exit For
            rowParts = c.Split("*")
            ' The stored date is reformatted to month-year so it can match the combo box text.
            ' Only rows from the selected session are shown and totalled.
            sDate = myF.formatDate(rowParts(0), "indian", "MMMM-yyyy")
            If (sDate = sessionComboBox.Text) Then
                row = DataGridView1.Rows.Add()
                DataGridView1.Rows.Item(row).Cells(0).Value = myF.formatDate(rowParts(0), "indian", "MMMM-yyyy")
                DataGridView1.Rows.Item(row).Cells(1).Value = rowParts(1)
                DataGridView1.Rows.Item(row).Cells(2).Value = rowParts(2)
                ' Val gives 0 for non-numeric text. Assigning to an Integer rounds away any
                ' fraction in the fee.
                sessionFee = Val(rowParts(3))
                totSessionFee += sessionFee
                DataGridView1.Rows.Item(row).Cells(3).Value = sessionFee
                sessionFeePaid = Val(rowParts(4))
                totSessionFeePaid += sessionFeePaid
                DataGridView1.Rows.Item(row).Cells(4).Value = sessionFeePaid
                DataGridView1.Rows.Item(row).Cells(5).Value = (rowParts(5))
                ' Commission is the amount paid times a percentage rate. For example, 50000 paid
                ' at a rate of 2.5 gives 50000 × 0.01 × 2.5 = 1250.00.
                commissionForSession = Val(rowParts(4)) * 0.01 * Val(rowParts(5))
                totCommission += commissionForSession
                DataGridView1.Rows.Item(row).Cells(6).Value = Format(commissionForSession, "#######.00")

            End If

        Next
        ' The totals row is added even when no row matched, and then shows zero fees and ".00"
        ' commission.
        row = DataGridView1.Rows.Add()
        DataGridView1.Rows.Item(row).Cells(3).Value = totSessionFee
        DataGridView1.Rows.Item(row).Cells(4).Value = totSessionFeePaid
        DataGridView1.Rows.Item(row).Cells(6).Value = Format(totCommission, "#######.00")

    End Sub
    Private Function verifyAdmin() As Boolean

        ' Returns true only when the main form's label reads exactly "admin".
        If (mainForm.userTypeLabel.Text = "admin") Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click

        Me.Close()

    End Sub

    Private Sub sessionComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sessionComboBox.SelectedIndexChanged
        ' Rebuilds the grid for the newly chosen session.
        refreshGrid()
    End Sub
End Class
