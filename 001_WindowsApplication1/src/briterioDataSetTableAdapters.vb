Imports System.Data.Odbc

Namespace briterioDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of briterioDataSet and saves its changes through the ODBC connection in
    ''' My.Settings.odbcConnection. Rows are keyed on ID, which the database generates.
    ''' </summary>
    Public Class odbcTableAdapter
        Inherits System.ComponentModel.Component

        Private cAdapter As New OdbcDataAdapter
        Private cClearBeforeFill As Boolean = True

        Protected Sub New(ByVal tableName As String, ByVal ParamArray columns() As String)
            Dim con As New OdbcConnection(My.Settings.odbcConnection)
            Dim marks(columns.Length - 1) As String
            Dim sets(columns.Length - 1) As String
            For i As Integer = 0 To columns.Length - 1
                marks(i) = "?"
                sets(i) = columns(i) & "=?"
            Next
            cAdapter.SelectCommand = New OdbcCommand("SELECT ID, " & String.Join(", ", columns) & " FROM " & tableName & " ORDER BY ID", con)
            cAdapter.InsertCommand = New OdbcCommand("INSERT INTO " & tableName & " (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", marks) & ")", con)
            cAdapter.UpdateCommand = New OdbcCommand("UPDATE " & tableName & " SET " & String.Join(", ", sets) & " WHERE ID=?", con)
            cAdapter.DeleteCommand = New OdbcCommand("DELETE FROM " & tableName & " WHERE ID=?", con)
            For Each col As String In columns
                cAdapter.InsertCommand.Parameters.Add(col, OdbcType.NVarChar, 255, col)
                cAdapter.UpdateCommand.Parameters.Add(col, OdbcType.NVarChar, 255, col)
            Next
            cAdapter.UpdateCommand.Parameters.Add("ID", OdbcType.Int, 0, "ID").SourceVersion = DataRowVersion.Original
            cAdapter.DeleteCommand.Parameters.Add("ID", OdbcType.Int, 0, "ID").SourceVersion = DataRowVersion.Original
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return cClearBeforeFill
            End Get
            Set(ByVal Value As Boolean)
                cClearBeforeFill = Value
            End Set
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If cClearBeforeFill Then dataTable.Clear()
            Return cAdapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Mono's grid adds rows that nobody typed into; they are not saved.
            For Each row As DataRow In dataTable.Select("", "", DataViewRowState.Added)
                If row.ItemArray.Skip(1).All(Function(v) v Is DBNull.Value) Then dataTable.Rows.Remove(row)
            Next
            Return cAdapter.Update(dataTable)
        End Function

    End Class

    Public Class countryMasterTableAdapter
        Inherits odbcTableAdapter
        Public Sub New()
            MyBase.New("countryMaster", "CountryName")
        End Sub
    End Class

    Public Class agentMasterTableAdapter
        Inherits odbcTableAdapter
        Public Sub New()
            MyBase.New("agentMaster", "AgentName", "Address1", "Address2", "city", "Phone")
        End Sub
    End Class

    Public Class contactsTableAdapter
        Inherits odbcTableAdapter
        Public Sub New()
            MyBase.New("contacts", "contactName", "contactEmail")
        End Sub
    End Class

End Namespace
