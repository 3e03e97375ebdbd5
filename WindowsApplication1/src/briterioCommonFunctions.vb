Public Class briterioCommonFunctions

    Public Function getUniqueStateID(ByVal inptCountryId As String, ByVal inptStateName As String) As String
        Dim mydb As New tordaRio.myDBClass("briterio")
        getUniqueStateID = mydb.getStringFld("select id from stateMaster where countryid=" & Val(inptCountryId) & " and stateName='" & Replace(inptStateName, "'", "''") & "'")
        mydb.close()
    End Function

    Public Function getUserAccessLevel(ByVal uid As String) As String
        Dim sql As String = "SELECT accessLevel FROM users where username='" & Replace(uid, "'", "''") & "'"
        Dim mydb As New tordaRio.myDBClass("users")
        getUserAccessLevel = mydb.getStringFld(sql)
        mydb.close()
    End Function

    Public Function getPassword(ByVal uid As String) As String
        Dim sql As String = "SELECT password FROM users where username='" & Replace(uid, "'", "''") & "'"
        Dim mydb As New tordaRio.myDBClass("users")
        getPassword = mydb.getStringFld(sql)
        mydb.close()
    End Function


    Public Function getCountryID(ByVal inptCountryName As String) As Integer
        Dim sql As String = "SELECT id FROM countryMaster where countryName='" & Replace(inptCountryName, "'", "''") & "'"
        Dim mydb As New tordaRio.myDBClass("briterio")
        getCountryID = mydb.getStringFld(sql)
        mydb.close()
    End Function

    Public Function getCountryName(ByVal inptCountryID As Integer) As String
        Dim sql As String = "SELECT countryName FROM countryMaster where id=" & inptCountryID
        Dim mydb As New tordaRio.myDBClass("briterio")
        getCountryName = mydb.getStringFld(sql)
        mydb.close()
    End Function


    Public Function getStateID(ByVal inptStateName As String) As Integer
        Dim sql As String = "SELECT id FROM stateMaster where stateName='" & Replace(inptStateName, "'", "''") & "'"
        Dim mydb As New tordaRio.myDBClass("briterio")
        getStateID = mydb.getStringFld(sql)
        mydb.close()
    End Function

    Public Function getStateName(ByVal inptStateID As Integer) As String
        Dim sql As String = "SELECT stateName FROM stateMaster where id=" & inptStateID
        Dim mydb As New tordaRio.myDBClass("briterio")
        getStateName = mydb.getStringFld(sql)
        mydb.close()
    End Function


    Public Function getCollegeName(ByVal inptCollegeID As Integer) As String
        Dim sql As String = "SELECT collegeName FROM collegeMaster where id=" & inptCollegeID
        Dim mydb As New tordaRio.myDBClass("briterio")
        getCollegeName = mydb.getStringFld(sql)
        mydb.close()
    End Function


    ''' <summary>
    ''' Binds a master screen's grid to its table once the table is filled. Mono's grid shows no rows
    ''' that arrive after it is bound, and loses rows typed into its own new row: the grid is bound
    ''' again, without the blank new row Mono left in the binding source, and keeps a blank row of the
    ''' table at the end to type in instead. Editing the last row adds the next one.
    ''' </summary>
    Public Sub bindMasterGrid(ByVal inptGrid As DataGridView, ByVal inptSource As BindingSource, ByVal inptTable As DataTable)
        inptSource.CancelEdit()
        inptGrid.DataSource = Nothing
        inptGrid.DataSource = inptSource
        inptGrid.AllowUserToAddRows = False
        inptTable.Rows.Add()
        AddHandler inptGrid.CellBeginEdit, Sub(sender As Object, e As DataGridViewCellCancelEventArgs)
                                               If e.RowIndex = inptGrid.Rows.Count - 1 Then inptTable.Rows.Add()
                                           End Sub
    End Sub

End Class
