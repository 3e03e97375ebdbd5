' Shows how many student applications exist for a chosen year and country, broken down by
' application status and visa status. The load handler fills the year and country lists while
' loadFlag holds updateData back, then refreshes once. After loading, a change in either list
' reruns updateData. updateData queries the matching rows, splits each row into columns and writes
' the status tallies into the form's text boxes.
Option Strict Off
Option Explicit On
Imports tordaRio

Public Class summaryStats
    ''' <summary>
    ''' While True, updateData returns at once, so the list changes made during loading don't each
    ''' start a query.
    ''' </summary>
    Dim loadFlag As Boolean = False

    Private Sub closeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeButton.Click
        Me.Close()
    End Sub
    Private Sub yearCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yearCombo.SelectedIndexChanged
        updateData()
    End Sub

    Private Sub summaryStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadFlag = True
        yearCombo.Items.Add("2009")
        yearCombo.Items.Add("2010")
        ' The current year is the one selected below, so the list must hold it.
        yearCombo.Items.Add(CStr(Year(Now)))
        yearCombo.Text = Year(Now)

        Dim myDB As New myDBClass("briterio")
        myDB.fillDropList("select id,countryName from countryMaster order by countryname", countryCombo, True)
        myDB.close()

        ' Cleared before the single explicit refresh, which then runs with both lists already set.
        loadFlag = False
        updateData()
    End Sub

    Sub updateData()
        If loadFlag Then Exit Sub

        Dim myDB As New myDBClass("briterio")
        Dim myCommon As New commonFunctions
        Dim sql, tmp As String, tokens() As String
        Dim arr() As String
        Dim totalApplied As Integer = 0
        Dim totalStuLetterUP As Integer = 0
        Dim totalStuOfferLetter As Integer = 0
        Dim totalStuVisaLetter As Integer = 0
        Dim totalStuVisaUP As Integer = 0
        Dim totalStuGranted As Integer = 0
        Dim totalStuDenied As Integer = 0

        ' Column order matters here: after the split below, appStatus lands at index 5 and
        ' VisaStatus at index 6.
        sql = "SELECT sd.collegeSession, sd.countryID, sd.stateID,sd.collegeID,sd.course,ss.appStatus,ss.VisaStatus" & _
              " FROM studentApplDetail sd,studentInfo si,studentStatus ss where sd.studentID=si.ID and sd.studentID=ss.studentID" & _
              " and year(sd.CollegeSession)=" & yearCombo.Text & " and sd.countryid=" & myCommon.getIDOfSelectedItem(countryCombo)

        arr = myDB.runQuery(sql)
        myDB.close()

        totalApplied = 0
        totalStuLetterUP = 0
        totalStuOfferLetter = 0
        totalStuVisaLetter = 0
        totalStuVisaUP = 0
        totalStuGranted = 0
        totalStuDenied = 0

        For Each tmp In arr
            ' A Nothing or empty entry ends the loop, because VB compares Nothing as equal to an
            ' empty string; no entries after it are counted.
            If tmp = Nothing Then Exit For
            totalApplied += 1

            tokens = tmp.Split("*"c)
            ' Application and visa tallies are independent, so a row ending "*Offer
            ' Letter*Granted" adds one each to applied, offer and granted; any other status value
            ' counts only as applied.
            If tokens(5) = "Under Processing" Then totalStuLetterUP += 1
            If tokens(5) = "Offer Letter" Then totalStuOfferLetter += 1
            If tokens(5) = "Visa Letter" Then totalStuVisaLetter += 1
            If tokens(6) = "Under Processing" Then totalStuVisaUP += 1
            If tokens(6) = "Granted" Then totalStuGranted += 1
            If tokens(6) = "Denied" Then totalStuDenied += 1
        Next

        ' Option Strict Off lets these Integer counts convert to text implicitly.
        appliedText.Text = totalApplied
        letterUPText.Text = totalStuLetterUP
        letterOfferText.Text = totalStuOfferLetter
        letterVisaText.Text = totalStuVisaLetter
        visaUPText.Text = totalStuVisaUP
        grantedText.Text = totalStuGranted
        deniedText.Text = totalStuDenied
    End Sub

    Private Sub countryCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryCombo.SelectedIndexChanged
        updateData()
    End Sub
End Class
