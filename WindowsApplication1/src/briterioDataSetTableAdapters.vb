Imports System.Data.Odbc

Namespace briterioDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of briterioDataSet and saves its changes through the ODBC connection in
    ''' My.Settings.odbcConnection. Rows are keyed on ID, which the database generates.
    ''' </summary>
    Public Class odbcTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' WithEvents lets cAdapter_RowUpdated see each row the adapter saves.
        ''' </summary>
        Private WithEvents cAdapter As New OdbcDataAdapter
        Private cClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Builds all four commands from the table name and the columns after ID, which the
        ''' database generates. For countryMaster with "CountryName" the insert reads INSERT INTO
        ''' countryMaster (CountryName) VALUES (?) and the update SET CountryName=? WHERE ID=?.
        ''' </summary>
        Protected Sub New(ByVal tableName As String, ByVal ParamArray columns() As String)
            Dim con As New OdbcConnection(My.Settings.odbcConnection)
            Dim marks(columns.Length - 1) As String
            Dim sets(columns.Length - 1) As String
            ' marks gets one ? per column for the insert and sets one column=? per column for the
            ' update; ODBC binds ? parameters by position, not by name.
            For i As Integer = 0 To columns.Length - 1
                marks(i) = "?"
                sets(i) = columns(i) & "=?"
            Next
            cAdapter.SelectCommand = New OdbcCommand("SELECT ID, " & String.Join(", ", columns) & " FROM " & tableName & " ORDER BY ID", con)
            cAdapter.InsertCommand = New OdbcCommand("INSERT INTO " & tableName & " (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", marks) & ")", con)
            cAdapter.UpdateCommand = New OdbcCommand("UPDATE " & tableName & " SET " & String.Join(", ", sets) & " WHERE ID=?", con)
            cAdapter.DeleteCommand = New OdbcCommand("DELETE FROM " & tableName & " WHERE ID=?", con)
            ' Parameters are added in column order to match the ? marks, and each reads the
            ' DataTable column of the same name.
            For Each col As String In columns
                cAdapter.InsertCommand.Parameters.Add(col, OdbcType.NVarChar, 255, col)
                cAdapter.UpdateCommand.Parameters.Add(col, OdbcType.NVarChar, 255, col)
            Next
            ' ID is added last because WHERE ID=? is the last mark; it reads the original row
            ' version because a deleted row has no current version to read.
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
            ' With ClearBeforeFill False, the fetched rows are added to those already in the
            ' table.
            If cClearBeforeFill Then dataTable.Clear()
            ' New rows count down from -1 until Update gives them the database's ID.
            dataTable.Columns("ID").AutoIncrementSeed = -1
            dataTable.Columns("ID").AutoIncrementStep = -1
            Return cAdapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            ' Added rows that nobody typed into (the screens' row to type in) stay unsaved.
            Dim changed() As DataRow = dataTable.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
            ' An Added row is saved only if some column after the first, ID, holds a value, since
            ' the seed gives every new row an ID; modified and deleted rows always pass. A new
            ' contacts row with both fields DBNull is left out.
            Return cAdapter.Update(changed.Where(Function(r) r.RowState <> DataRowState.Added OrElse r.ItemArray.Skip(1).Any(Function(v) v IsNot DBNull.Value)).ToArray())
        End Function

        ''' <summary>A saved row takes the ID that the database gave it, so that a later change or delete finds it.</summary>
        Private Sub cAdapter_RowUpdated(ByVal sender As Object, ByVal e As OdbcRowUpdatedEventArgs) Handles cAdapter.RowUpdated
            ' Status Continue means the insert succeeded; PostgreSQL's lastval() returns the last
            ' sequence value drawn in this session, read on the insert's own connection, and
            ' replaces the row's negative temporary ID.
            If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                e.Row("ID") = New OdbcCommand("SELECT lastval()", e.Command.Connection).ExecuteScalar()
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Each subclass names its table and the columns after ID, in the order the commands use.
    ''' </summary>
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
