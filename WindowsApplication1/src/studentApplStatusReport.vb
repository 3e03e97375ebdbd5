' Lists student applications filtered by the chosen visa status, and optionally limited to one
' agent's students, in a read-only grid that can be printed, previewed, modified or, for admins
' only, deleted from. The caller sets reportType and AgentID before the form loads. Load then
' fills the visa status list and calls refreshGrid, which rebuilds every row from the database.
' Print and preview both call SetupThePrinting first, because it creates myDataGridViewPrinter,
' which PrintPage then draws from. Delete, modify and a change of visa status each end by calling
' refreshGrid again.
Imports System.Drawing.Printing
Public Class studentApplStatusReport

    ''' <summary>
    ''' Declared without a type, so calls on it are late bound; it stays Nothing until
    ''' SetupThePrinting assigns it.
    ''' </summary>
    Private myDataGridViewPrinter


    ''' <summary>
    ''' When this is "agent", refreshGrid replaces the heading with the agent's name and keeps only
    ''' students whose agentID equals AgentID.
    ''' </summary>
    Public reportType As String = ""
    Public AgentID As Integer = 0

    Dim defaultCondition As String = ""

    Private Sub studentApplStatusReport_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' KeyPreview lets the form see Escape even while the grid has focus.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If

    End Sub

    Private Sub studentApplStatusReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New tordaRio.commonFunctions
        Dim myreg As New tordaRio.myRegistry
        myreg.cAppName = "briterio"
        ' The company name is read from the registry under the "briterio" app name and decoded by
        ' decrypt64; SetupThePrinting passes this label's text to the printer as cCompanyName.
        companyNameLabel.Text = obj.decrypt64(myreg.ReadValueString("companyName"))
        myreg.Close()
        ' Hiding the button is only the first check, because deleteButton_Click calls verifyAdmin
        ' again before deleting.
        If verifyAdmin() Then
            deleteButton.Visible = True
        Else
            deleteButton.Visible = False
        End If

        If reportType = "agent" Then
            ' In agent mode refreshGrid overwrites this heading with one naming the agent.
            Me.headingLabel.Text = "List Of Students For Agent "

        End If

        visaStatusComboBox.Items.Clear()
        visaStatusComboBox.Items.Add("Under Processing")
        visaStatusComboBox.Items.Add("Granted")
        visaStatusComboBox.Items.Add("Denied")
        ' refreshGrid reads this text as its filter value, so this sets the first list shown by
        ' the call below.
        visaStatusComboBox.Text = "Under Processing"
        defaultCondition = " ss.visastatus='Under Processing'"

        Call refreshGrid()
    End Sub

    Private Sub previewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previewButton.Click
        If SetupThePrinting() Then
            Dim MyPrintPreviewDialog As New PrintPreviewDialog
            MyPrintPreviewDialog.Document = PrintDocument1
            MyPrintPreviewDialog.ShowDialog()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim morePages As Boolean

        Try
            ' DrawDataGridView returns whether rows remain; setting HasMorePages makes
            ' PrintDocument raise PrintPage again on the same printer object. After an exception
            ' HasMorePages stays False, so the job ends after the message.
            morePages = myDataGridViewPrinter.DrawDataGridView(e.Graphics)
            If morePages = True Then
                e.HasMorePages = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, _
                            "caption", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False if the print dialog is cancelled, so neither print nor preview runs. Otherwise
    ''' it copies the chosen printer settings to PrintDocument1 and builds a new grid printer, so
    ''' each print starts from a fresh printer object. Landscape is set before the dialog opens as
    ''' the suggested default.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        Dim MyPrintDialog As PrintDialog = New PrintDialog
        MyPrintDialog.AllowCurrentPage = False
        MyPrintDialog.AllowPrintToFile = False
        MyPrintDialog.AllowSelection = False
        MyPrintDialog.AllowSomePages = True
        MyPrintDialog.PrintToFile = False
        MyPrintDialog.ShowHelp = False
        MyPrintDialog.ShowNetwork = False
        MyPrintDialog.PrinterSettings.DefaultPageSettings.Landscape = True

        If MyPrintDialog.ShowDialog <> DialogResult.OK Then Return False

        PrintDocument1.DocumentName = headingLabel.Text
        PrintDocument1.PrinterSettings = MyPrintDialog.PrinterSettings
        PrintDocument1.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        ' Margins are in hundredths of an inch, so this gives a border of 0.1 inch on each side.
        PrintDocument1.DefaultPageSettings.Margins = New Margins(10, 10, 10, 10)

        ' Center report on the page------------------------------------------------
        If MessageBox.Show("Do you want the report to be centered on the page", _
                           "InvoiceManager - Center on Page", _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = DialogResult.Yes Then

            ' The two constructor calls differ only in the third argument, which is True when the
            ' user chose centering.
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, _
                                                True, True, headingLabel.Text, _
                                                New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), _
                                                Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = companyNameLabel.Text


            ' Do not center report on the page----------------------------------------
        Else
            myDataGridViewPrinter = New tordaRio.DataGridViewPrinter(DataGridView1, PrintDocument1, _
                                                False, True, headingLabel.Text, _
                                                New Font("Tahoma", 18, FontStyle.Bold, GraphicsUnit.Point), _
                                                Color.Blue, True)
            myDataGridViewPrinter.cCompanyName = companyNameLabel.Text

        End If
        ' -------------------------------------------------------------------------

        Return True
    End Function

    Private Sub printButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printButton.Click
        If SetupThePrinting() Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Function verifyAdmin() As Boolean
        ' Admin rights come from the exact text "admin" in the main form's user type label.
        If mainForm.userTypeLabel.Text = "admin" Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub deleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Student To Delete..", _
                   MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If

        ' The cell value is converted to Integer here and then placed directly into the delete
        ' statement.
        Dim Id As Integer = DataGridView1.CurrentRow.Cells(0).Value
        Dim obj As New tordaRio.commonFunctions
        If verifyAdmin() Then
            If obj.confirmMsg("Do You Want to Delete Txn : " & Id) Then
                Dim myobj As New tordaRio.myDBClass("briterio")
                ' This removes every studentApplDetail row for the student. numrows, the count
                ' returned by insertQuery, is shown to the user. refreshGrid joins on
                ' studentApplDetail, so the student drops out of the list afterwards.
                Dim numrows As Integer = myobj.insertQuery("delete from studentApplDetail where studentID=" & Id)
                myobj.close()
                MsgBox("Record Deletion" & vbCr & "No. OF Student Application Record Deleted=" & numrows, MsgBoxStyle.Information, "Transaction Deletion")
                Call refreshGrid()
            End If
        End If


    End Sub

    Private Sub refreshGrid()
        Dim obj As tordaRio.commonFunctions
        Dim myobj As New tordaRio.myDBClass("briterio")
        Dim rowstring() As String
        Dim reccnt As Integer
        Dim myrows() As String
        Dim chkString As String
        ' Single quotes are doubled so a quote stays inside the SQL literal; for example, O'K
        ' becomes O''K.
        Dim visaStatus As String = visaStatusComboBox.Text.Replace("'", "''")

        ' This is an inner join written in the WHERE clause. A student appears once for each
        ' matching detail and status row pair, and rows are sorted by student name.
        Dim Sql As String = "SELECT sd.studentID,si.studentName,sd.collegeSession, sd.countryID, sd.stateID,sd.collegeID," & _
          "sd.course,ss.appStatus,ss.VisaStatus " & _
                            "FROM studentApplDetail sd,studentInfo si,studentStatus ss " & _
     "where sd.studentID=si.ID and sd.studentID=ss.studentID and  ss.visastatus='" & visaStatus & "' order by si.studentName"

        If reportType = "agent" Then
            headingLabel.Text = "Students Reffered by " & myobj.getStringFld("select agentName from agentMaster where id=" & AgentID)
            Sql = "SELECT sd.studentID,si.studentName,sd.collegeSession, sd.countryID, sd.stateID,sd.collegeID," & _
            "sd.course,ss.appStatus,ss.VisaStatus " & _
                              "FROM studentApplDetail sd,studentInfo si,studentStatus ss " & _
       "where sd.studentID=si.ID and sd.studentID=ss.studentID and  ss.visastatus='" & visaStatus & "' and " & _
       "si.agentID = " & AgentID & " order by si.studentName"

            ' Every row in agent mode has the same agent, so the agent column is hidden.
            DataGridView1.Columns("agentColumn").Visible = False

        End If

        DataGridView1.Rows.Clear()
        DataGridView1.ReadOnly = True

        ' runQuery returns one string per row with the fields joined by "*". A "*" inside a field
        ' would shift every later column.
        rowstring = myobj.runQuery(Sql)
        obj = New tordaRio.commonFunctions
        For Each chkString In rowstring
            ' In VB an empty string also equals vbNullString, so the loop stops at the first empty
            ' or Nothing entry.
            If chkString = vbNullString Then Exit For
            reccnt = DataGridView1.Rows.Add()
            myrows = chkString.Split("*")

            DataGridView1.Rows(reccnt).Cells(0).Value = myrows(0)
            DataGridView1.Rows(reccnt).Cells(1).Value = myrows(1)
            ' The session date is reformatted by formatDate to month name and year, using the
            ' "MMMM-yyyy" pattern.
            DataGridView1.Rows(reccnt).Cells(2).Value = obj.formatDate(myrows(2), "indian", "MMMM-yyyy")
            ' Each row runs four extra lookups by ID, for country, state, college and agent, so 50
            ' students take 201 queries including the main one.
            DataGridView1.Rows(reccnt).Cells(3).Value = myobj.getStringFld("select countryName from countryMaster where id=" & myrows(3))
            DataGridView1.Rows(reccnt).Cells(4).Value = myobj.getStringFld("select stateName from stateMaster where ID=" & myrows(4))
            DataGridView1.Rows(reccnt).Cells(5).Value = myobj.getStringFld("select collegeName from collegeMaster where ID=" & myrows(5))
            DataGridView1.Rows(reccnt).Cells(6).Value = myrows(6)
            DataGridView1.Rows(reccnt).Cells(7).Value = myrows(7)
            DataGridView1.Rows(reccnt).Cells(8).Value = myrows(8)
            ' The agent name is looked up through studentInfo by student ID; column 9 is filled
            ' even when it is hidden.
            DataGridView1.Rows(reccnt).Cells(9).Value = myobj.getStringFld("select am.agentName from studentInfo si, agentMaster am where si.agentID= am.ID and si.ID=" & myrows(0))

        Next
        ' One connection serves the main query and all the lookups, and it is closed only after
        ' the loop.
        myobj.close()
    End Sub


    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub

    Private Sub modifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifyButton.Click
        If DataGridView1.CurrentRow.Cells(0).Value = "" Then
            MsgBox("Please Select Student To Modify.....", _
                   MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If
        ' The index is captured before the dialog because refreshGrid clears and rebuilds every
        ' row. Selection is then restored by position, not by student ID, while that position
        ' still exists: a modified student can leave the filtered list.
        Dim vindex As Integer = DataGridView1.CurrentRow.Index
        Dim fm As New StudentControlCenter
        ' The selected student ID goes in iID with modifyFlag set. ShowDialog blocks, so the grid
        ' is rebuilt only after that form closes.
        fm.iID = DataGridView1.CurrentRow.Cells(0).Value
        fm.modifyFlag = True
        fm.ShowDialog()
        refreshGrid()
        If vindex < DataGridView1.Rows.Count Then
            DataGridView1.Rows(vindex).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(vindex).Cells(0)
        End If
    End Sub

    Private Sub visaStatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles visaStatusComboBox.SelectedIndexChanged

        ' Picking another visa status reruns the whole query with the new filter.
        refreshGrid()
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

        ' Only keys from "A" to "z" jump the selection to the first row whose student
        ' name starts with that letter, ignoring case.
        If e.KeyChar >= "A" And e.KeyChar <= "z" Then
            Dim xs As String = e.KeyChar
            Dim s As String

            ' The loop stops one row short of RowCount, so the last grid row is never checked.
            For i = 0 To DataGridView1.RowCount - 2
                s = DataGridView1.Rows(i).Cells(1).Value
                s = s.ToUpper()
                If s.Substring(0, 1) = xs.ToUpper() Then
                    DataGridView1.CurrentRow.Selected = False
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                    DataGridView1.Rows(i).Selected = True
                    Exit For
                End If
            Next
        End If


    End Sub

End Class
