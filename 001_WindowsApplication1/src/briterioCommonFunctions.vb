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

    Public Function getPassowrd(ByVal uid As String) As String
        Dim sql As String = "SELECT password FROM users where username='" & Replace(uid, "'", "''") & "'"
        Dim mydb As New tordaRio.myDBClass("users")
        getPassowrd = mydb.getStringFld(sql)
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


End Class
