''' <summary>
''' Lists the students whose passport number fails commonFunctions.IsValidPassportNo.
''' </summary>
Public Class InvalidPassportNoStudentList

    ''' <summary>
    ''' Each runQuery row is one student's ID, name and passport number joined by "*" in select-list
    ''' order, so index 2 is the passport number and the split array fills the grid's columns in
    ''' that order.
    ''' </summary>
    Private Sub InvalidPassportNoStudentList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objFunctions As New tordaRio.commonFunctions
        Dim objDB As New tordaRio.myDBClass("briterio")
        Dim tmpsplit() As String

        Me.DataGridView1.Rows.Clear()
        For Each tmpval As String In objDB.runQuery("select ID,studentName,passportNo from studentInfo order by ID")
            ' The array from runQuery holds Nothing after its last row, so the loop stops there.
            If tmpval = Nothing Then Exit For
            tmpsplit = Split(tmpval, "*")
            If Not objFunctions.IsValidPassportNo(tmpsplit(2)) Then
                Me.DataGridView1.Rows.Add(tmpsplit)
            End If
        Next
        objDB.close()
    End Sub

    Private Sub InvalidPassportNoStudentList_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub exitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitButton.Click
        Me.Close()
    End Sub
End Class
