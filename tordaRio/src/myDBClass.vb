' Wraps a Jet .mdb database reached either through OLE DB or, when cDSN is set, through an ODBC
' data source of the same name, and hands query results back as flat strings. Open builds the
' connection string from the name, path and password, and the query methods call Open themselves
' whenever connectionFlag is False, so callers may skip it. runQuery and runOdbcQuery encode each
' row as column values joined by "*", with DBNull shown as a space and DateTime columns formatted
' through commonFunctions, honouring cStartRec and cMaxRows. The lookup, verify and fill helpers
' decode that format, and the fill helpers close the connection when done, so the next call
' reopens it.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Windows.Forms
Public Class myDBClass

    Private cDBName As String = ""
    ''' <summary>
    ''' Set to True by the (String, Boolean) constructor; makes Open prefix the path with
    ''' cWebAppPath instead of the executable's folder.
    ''' </summary>
    Private webFlag As Boolean = False
    Private cSQL As String = ""
    Private cPassword As String = ""
    ''' <summary>
    ''' Only one of cCon and cOdbcCon is in use at a time, chosen by cDSN; Open replaces it with a
    ''' new connection on each call.
    ''' </summary>
    Private cCon As OleDbConnection = Nothing
    Private cOdbcCon As OdbcConnection = Nothing

    ''' <summary>
    ''' Set by Open and cleared by close; the query methods check it and call Open first when it is
    ''' False.
    ''' </summary>
    Private connectionFlag As Boolean = False
    Private cDateFormat As String = "Indian"
    ''' <summary>
    ''' A value of 1 sends DateTime columns to getFormattedDate; any other value sends them to
    ''' getFormattedShortDate.
    ''' </summary>
    Private cTimeFlag As Integer = 0
    ''' <summary>
    ''' Number of leading rows the query loops read and discard; 0 skips none.
    ''' </summary>
    Private cStartRec As Integer = 0
    ''' <summary>
    ''' Upper bound on rows returned by the query loops; 0 means no limit.
    ''' </summary>
    Private cMaxRows As Integer = 0
    ''' <summary>
    ''' Defaults to True on any platform other than Win32NT, which routes runQuery, insertQuery and
    ''' getStringFld through ODBC with cDBName as the data source name.
    ''' </summary>
    Private cDSN As Boolean = Environment.OSVersion.Platform <> PlatformID.Win32NT

    ''' <summary>
    ''' Used only in web mode; Open appends "db\" to it directly, so it has to end with a path
    ''' separator.
    ''' </summary>
    Private cWebAppPath As String = ""

    Public Sub New()

    End Sub

    Public Sub New(ByVal inptDBName)
        cDBName = inptDBName
    End Sub

    Public Sub New(ByVal inptdbName As String, ByVal inptPassword As String)
        cDBName = inptdbName
        cPassword = inptPassword
    End Sub

    Public Sub New(ByVal inptdbName As String, ByVal inptPassword As String, ByVal inptDSN As Boolean)
        cDBName = inptdbName
        cPassword = inptPassword
        cDSN = inptDSN
    End Sub

    ''' <summary>
    ''' Turns on web mode, so setWebAppPath should be assigned before Open; otherwise the path is
    ''' just "db\&lt;name&gt;.mdb".
    ''' </summary>
    Public Sub New(ByVal inptdbName As String, ByVal inptWeb As Boolean)
        cDBName = inptdbName
        webFlag = True
    End Sub

    Public Property setSQL() As String
        Get
            Return cSQL
        End Get
        Set(ByVal Value As String)
            cSQL = Value
        End Set
    End Property

    ''' <summary>
    ''' Changing the name while a connection is open has no effect until close and the next Open.
    ''' </summary>
    Public Property setDatabase() As String
        Get
            Return cDBName
        End Get
        Set(ByVal Value As String)
            cDBName = Value
        End Set
    End Property

    Public Property setDBPassword() As String
        Get
            Return cPassword
        End Get
        Set(ByVal Value As String)
            cPassword = Value
        End Set
    End Property

    Public Property setWebAppPath() As String
        Get
            Return cWebAppPath
        End Get
        Set(ByVal Value As String)
            cWebAppPath = Value
        End Set
    End Property

    Public Property connection() As OleDbConnection
        Get
            Return cCon
        End Get
        Set(ByVal Value As OleDbConnection)
            cCon = Value
        End Set
    End Property

    Public Property odbcConnection() As OdbcConnection
        Get
            Return cOdbcCon
        End Get
        Set(ByVal Value As OdbcConnection)
            cOdbcCon = Value
        End Set
    End Property

    Public Property SetDateFormat() As String
        Get
            Return cDateFormat
        End Get
        Set(ByVal Value As String)
            cDateFormat = Value
        End Set
    End Property

    Public Property SetTimeFlag() As Integer
        Get
            Return cTimeFlag
        End Get
        Set(ByVal Value As Integer)
            cTimeFlag = Value
        End Set
    End Property

    Public Property SetStartRec() As Integer
        Get
            Return cStartRec
        End Get
        Set(ByVal Value As Integer)
            cStartRec = Value
        End Set
    End Property

    Public Property setMaxRows() As Integer
        Get
            Return cMaxRows
        End Get
        Set(ByVal Value As Integer)
            cMaxRows = Value
        End Set
    End Property

    'Open Databse
    Public Sub Open()
        Dim cDBPath As String
        Dim cProviderString As String
        ' Example: cDBName "sales" outside web mode gives <application folder>\db\sales.mdb.
        cDBPath = "db\" & cDBName & ".mdb"

        If webFlag Then
            cDBPath = Me.cWebAppPath & cDBPath
        Else
            cDBPath = My.Application.Info.DirectoryPath & "\" & cDBPath
        End If

        ' In DSN mode the database name is the ODBC data source name and the file path built above
        ' is not used.
        If cDSN Then
            cProviderString = "dsn=" & cDBName
        Else
            cProviderString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & cDBPath
        End If

        ' The password key differs per driver: ODBC takes Password, while the Jet provider needs
        ' its own Database Password property.
        If cPassword <> "" Then
            If cDSN Then
                cProviderString = cProviderString + ";Password=" & cPassword & ";"
            Else
                cProviderString = cProviderString & ";Jet OLEDB:Database Password=" & cPassword & "; "
            End If
        End If

        ' If Open throws here, connectionFlag stays False, so the next query call tries to open
        ' again.
        If cDSN Then
            cOdbcCon = New OdbcConnection(cProviderString)
            cOdbcCon.Open()
        Else
            cCon = New OleDbConnection(cProviderString)
            cCon.Open()
        End If

        connectionFlag = True

    End Sub

    ''' <summary>
    ''' Returns the folder of the executing assembly with a trailing backslash by finding each
    ''' backslash with InStr and keeping the last position; for C:\app\x.exe the last backslash is
    ''' at 7, giving C:\app\. With no backslash at all the result is "\".
    ''' </summary>
    Private Function GetAppPath() As String

        Dim AppPath As String = ""
        Dim apppos As Integer
        Dim prevapppos As Integer = 0
        Dim tempstr As String = System.Reflection.Assembly.GetExecutingAssembly.Location
        Do
            apppos = InStr(apppos + 1, tempstr, "\", CompareMethod.Text)
            If apppos = 0 Then
                If Right$(Mid(tempstr, 1, prevapppos), 1) <> "\" Then
                    AppPath = Mid(tempstr, 1, prevapppos) + "\"
                Else
                    AppPath = Mid(tempstr, 1, prevapppos)
                End If
                Exit Do
            Else
                prevapppos = apppos
            End If
        Loop
        Return AppPath

    End Function

    'Close database
    Public Sub close()
        ' A connection that was never opened is left alone.
        If Not connectionFlag Then Exit Sub
        ' cDSN must not change between Open and close, because close picks the connection by the
        ' same flag.
        If cDSN Then
            cOdbcCon.Close()
        Else
            cCon.Close()
        End If
        connectionFlag = False
    End Sub

    'Run Query
    Public Function runQuery(ByVal inptSQL As String, ByVal inptDBName As String) As String()
        ' The new database name only applies if no connection is open yet, since runQuery opens
        ' only when connectionFlag is False.
        cDBName = inptDBName
        cSQL = inptSQL
        Return runQuery()
    End Function

    Public Function runQuery(ByVal inptSQL As String) As String()
        cSQL = inptSQL
        Return runQuery()
    End Function

    ''' <summary>
    ''' ODBC counterpart of the OleDb runQuery below, producing the same row format; runQuery hands
    ''' over to it when cDSN is set.
    ''' </summary>
    Public Function runOdbcQuery() As String()

        'Common Functions

        Dim tmpCF As New commonFunctions

        'Declaration
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim i As Integer                                  'Record Status
        Dim tmpDR As OdbcDataReader                           'Data Reader
        Dim tmpCCount As Integer                            'Field Count
        ' Slots past the last stored row stay Nothing, which the callers treat as the end of the
        ' data.
        Dim tmplist(10000) As String                        'Array
        Dim tmplistCR As Integer                            'Current Record
        Dim dateflag As Integer
        Dim cmd As OdbcCommand

        'Code

        cmd = New OdbcCommand(cSQL, cOdbcCon)
        tmpDR = cmd.ExecuteReader()

        'Initialization
        i = 0
        tmpCCount = tmpDR.FieldCount
        tmplistCR = 0
        ' Slot 0 starts as "", so a query with no rows returns "" at index 0, which verifyDB and
        ' the fill helpers read as empty.
        tmplist(i) = ""

        'starting from startrec
        If cStartRec > 0 Then
            ' tmplistCR serves as the skip counter here, and the loop ends once cStartRec rows are
            ' read. The For loop below resets it to the column index.
            While tmpDR.Read
                tmplistCR = tmplistCR + 1
                If tmplistCR >= cStartRec Then
                    Exit While
                End If
            End While
        End If

        ' Example: a row with columns Ram, NULL, 25 becomes "Ram* *25". Every value but the last
        ' gets a trailing "*", and DBNull becomes a space, so splitting on "*" still yields one
        ' part per column.
        While tmpDR.Read
            'add code for showing formatted date and formatted datetime field
            For tmplistCR = 0 To (tmpCCount - 1)
                dateflag = 0
                ' The check uses the column's declared type, so a date held in a text column is
                ' appended unformatted.
                If tmpDR.GetFieldType(tmplistCR).FullName = "System.DateTime" Then
                    If cTimeFlag = 1 Then
                        dateflag = 2
                    Else
                        dateflag = 1
                    End If
                End If
                If tmplistCR = tmpCCount - 1 Then
                    'if last element don't add "*"
                    If Not tmpDR.Item(tmplistCR) Is DBNull.Value Then
                        If dateflag = 0 Then
                            tmplist(i) = tmplist(i) & tmpDR.Item(tmplistCR)
                        End If
                        'for short date
                        If dateflag = 1 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedShortDate(CDate(tmpDR.Item(tmplistCR)))
                        End If

                        'for long date
                        If dateflag = 2 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedDate(CDate(tmpDR.Item(tmplistCR)))
                        End If
                        'end of changes
                    Else
                        tmplist(i) = tmplist(i) & " "
                    End If
                Else
                    If Not tmpDR.Item(tmplistCR) Is DBNull.Value Then
                        If dateflag = 0 Then
                            tmplist(i) = tmplist(i) & tmpDR.Item(tmplistCR) & "*"
                        End If
                        'for short date
                        If dateflag = 1 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedShortDate(CDate(tmpDR.Item(tmplistCR))) & "*"
                        End If

                        'for long date
                        If dateflag = 2 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedDate(CDate(tmpDR.Item(tmplistCR))) & "*"
                        End If
                        'end of changes
                    Else
                        tmplist(i) = tmplist(i) & " " & "*"
                    End If

                End If
                dateflag = 0
            Next
            ' i counts stored rows, so with cMaxRows 5 the loop stops right after the fifth row is
            ' appended.
            i = i + 1
            'checking for maximum rows
            If cMaxRows > 0 And i = cMaxRows Then Exit While
        End While

        'Closing Readers
        tmpDR.Close()
        cmd.Dispose()

        ' The reader is closed but the connection stays open for the caller's next query.
        Return tmplist

    End Function

    Public Function runQuery() As String()

        'dsn connection
        If cDSN Then
            ' In DSN mode the whole query, including Open, goes through runOdbcQuery.
            Return runOdbcQuery()
        End If

        'Common Functions

        Dim tmpCF As New commonFunctions

        'Declaration
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim i As Integer                                  'Record Status
        Dim tmpDR As OleDbDataReader                           'Data Reader
        Dim tmpCCount As Integer                            'Field Count
        Dim tmplist(10000) As String                        'Array
        Dim tmplistCR As Integer                            'Current Record
        Dim dateflag As Integer
        Dim cmd As OleDbCommand

        'Code

        cmd = New OleDbCommand(cSQL, cCon)
        tmpDR = cmd.ExecuteReader()

        'Initialization
        i = 0
        tmpCCount = tmpDR.FieldCount
        tmplistCR = 0
        tmplist(i) = ""

        'starting from startrec
        If cStartRec > 0 Then
            ' Example: cStartRec 2 reads and discards two rows, so the first row stored is the
            ' third. If the result has fewer rows, the main loop finds nothing and slot 0 stays
            ' "".
            While tmpDR.Read
                tmplistCR = tmplistCR + 1
                If tmplistCR >= cStartRec Then
                    Exit While
                End If
            End While
        End If

        While tmpDR.Read
            'add code for showing formatted date and formatted datetime field
            For tmplistCR = 0 To (tmpCCount - 1)
                dateflag = 0
                If tmpDR.GetFieldType(tmplistCR).FullName = "System.DateTime" Then
                    If cTimeFlag = 1 Then
                        dateflag = 2
                    Else
                        dateflag = 1
                    End If
                End If
                If tmplistCR = tmpCCount - 1 Then
                    'if last element don't add "*"
                    If Not tmpDR.Item(tmplistCR) Is DBNull.Value Then
                        If dateflag = 0 Then
                            ' Values other than dates are appended through VB's implicit string
                            ' conversion.
                            tmplist(i) = tmplist(i) & tmpDR.Item(tmplistCR)
                        End If
                        'for short date
                        If dateflag = 1 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedShortDate(CDate(tmpDR.Item(tmplistCR)))
                        End If

                        'for long date
                        If dateflag = 2 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedDate(CDate(tmpDR.Item(tmplistCR)))
                        End If
                        'end of changes
                    Else
                        tmplist(i) = tmplist(i) & " "
                    End If
                Else
                    If Not tmpDR.Item(tmplistCR) Is DBNull.Value Then
                        If dateflag = 0 Then
                            tmplist(i) = tmplist(i) & tmpDR.Item(tmplistCR) & "*"
                        End If
                        'for short date
                        If dateflag = 1 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedShortDate(CDate(tmpDR.Item(tmplistCR))) & "*"
                        End If

                        'for long date
                        If dateflag = 2 Then
                            tmplist(i) = tmplist(i) & tmpCF.getFormattedDate(CDate(tmpDR.Item(tmplistCR))) & "*"
                        End If
                        'end of changes
                    Else
                        tmplist(i) = tmplist(i) & " " & "*"
                    End If

                End If
                dateflag = 0
            Next
            i = i + 1
            'checking for maximum rows
            If cMaxRows > 0 And i = cMaxRows Then Exit While
        End While

        'Closing Readers
        tmpDR.Close()
        cmd.Dispose()

        Return tmplist

    End Function

    ''' <summary>
    ''' Returns the open reader for cSQL, and the caller is responsible for closing it. The command
    ''' is not disposed here, and the OleDb connection cCon is always used.
    ''' </summary>
    Public Function getDataReader() As OleDbDataReader

        If connectionFlag = False Then Me.Open()

        Dim tmpDR As OleDbDataReader
        Dim cmd As OleDbCommand

        cmd = New OleDbCommand(cSQL, cCon)
        tmpDR = cmd.ExecuteReader()

        Return tmpDR

    End Function

    'Insert Query
    Public Function insertQuery() As Integer

        ' ExecuteNonQuery returns the affected row count, so UPDATE and DELETE statements work
        ' through this method as well as INSERT.
        If cDSN Then
            Return insertOdbcQuery()
        End If

        Dim rowsAffected As Integer
        'Declaration
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(cSQL, cCon)
        rowsAffected = cmd.ExecuteNonQuery()
        cmd.Dispose()

        Return rowsAffected

    End Function

    Public Function insertOdbcQuery() As Integer

        Dim rowsAffected As Integer
        'Declaration
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim cmd As OdbcCommand
        cmd = New OdbcCommand(cSQL, cOdbcCon)
        rowsAffected = cmd.ExecuteNonQuery()
        cmd.Dispose()

        Return rowsAffected

    End Function

    Public Function insertQuery(ByVal inptSQL As String) As Integer

        cSQL = inptSQL
        Return insertQuery()

    End Function

    'Insert Query With New DBName
    Public Function insertQuery(ByVal inptSQL As String, ByVal inptDBName As String) As Integer

        cSQL = inptSQL
        cDBName = inptDBName
        Return insertQuery()

    End Function

    'Verify DB with records
    Public Function verifyDB() As Boolean

        Dim tmpArr() As String

        tmpArr = runQuery()

        ' VB string comparison treats Nothing and "" as equal, so a result with no rows (slot 0 is
        ' "") gives False and any stored row gives True.
        If tmpArr(0) = Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    'Verify DB With records and sql
    Public Function verifyDB(ByVal inptSQL As String) As Boolean

        cSQL = inptSQL
        Return verifyDB()

    End Function

    Public Function verifyDB(ByVal inptSQL As String, ByVal inptDBName As String) As Boolean

        cSQL = inptSQL
        cDBName = inptDBName
        Return verifyDB()

    End Function

    'get ID from FIeld
    Public Function getID(ByVal inptSQL As String) As Integer

        Dim tmpval As String
        tmpval = getStringFld(inptSQL)
        If tmpval = "" Then
            Return 0
        End If
        ' Val reads the leading number and ignores the rest, so "42" gives 42, "12 items" gives 12
        ' and non-numeric text gives 0.
        Return Val(tmpval)

    End Function

    'Function to get a string field from sql
    Public Function getStringFld(ByVal inptSQL As String) As String

        'dsn connection
        If cDSN Then
            Return getOdbcStringFld(inptSQL)
        End If

        'declaration
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim tmpStr As String = ""
        Dim cmd As OleDbCommand
        Dim DR As OleDbDataReader

        ' Unlike runQuery, this runs inptSQL directly and leaves cSQL unchanged.
        cmd = New OleDbCommand(inptSQL, cCon)
        DR = cmd.ExecuteReader()

        ' Only the first column of the first row is read; both no rows and DBNull yield "".
        If DR.Read Then
            If Not DR.Item(0) Is DBNull.Value Then
                ' The value is assigned to a String by implicit conversion, so numeric and date
                ' columns arrive in their default text form.
                tmpStr = DR.Item(0)
            Else
                tmpStr = ""
            End If
        Else
            tmpStr = ""
        End If

        DR.Close()
        cmd.Dispose()

        Return tmpStr

    End Function

    Public Function getOdbcStringFld(ByVal inptSQL As String) As String

        'declaration
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim tmpStr As String = ""
        Dim cmd As OdbcCommand
        Dim DR As OdbcDataReader

        cmd = New OdbcCommand(inptSQL, cOdbcCon)
        DR = cmd.ExecuteReader()

        If DR.Read Then
            If Not DR.Item(0) Is DBNull.Value Then
                tmpStr = DR.Item(0)
            Else
                tmpStr = ""
            End If
        Else
            tmpStr = ""
        End If

        DR.Close()
        cmd.Dispose()

        Return tmpStr

    End Function

    'Function to get a Single record of fixed length
    Public Function getSingleRow(ByVal inptSQL As String) As String

        Dim tmparr() As String
        If connectionFlag = False Then
            Me.Open()
        End If
        tmparr = runQuery(inptSQL)
        ' Slot 0 holds the first row's "*"-joined columns, or "" when nothing matched; cSQL is
        ' left set to inptSQL.
        Return tmparr(0)

    End Function

    ''' <summary>
    ''' Expects SQL whose first column is the count, such as SELECT COUNT(*); getID turns that into
    ''' an Integer, with 0 for no row or NULL.
    ''' </summary>
    Public Function getRecordCount(ByVal inptSQL As String) As Integer

        Return getID(inptSQL)

    End Function

    'Fill Drop Down List Box
    Public Sub fillDropList(ByVal tmpSQL As String, ByRef tmpControl As ComboBox)

        If connectionFlag = False Then
            Me.Open()
        End If

        Dim i As Integer
        Dim tmpval As String = ""                           'Temperory Object
        Dim tmpsplit() As String
        Dim tmplist() As String                             'Run Query Result
        Dim cflag As Integer

        'Initializaiton
        tmplist = runQuery(tmpSQL)
        cflag = 0

        'Control Code
        tmpControl.Items.Clear()
        i = 0

        'Code
        For Each tmpval In tmplist
            If tmpval = Nothing Then Exit For
            ' One-column rows are added as they are and two-column rows as "first|second". Rows
            ' with more columns split into more parts and match neither test, so nothing is added
            ' for them.
            tmpsplit = Split(tmpval, "*")
            If tmpsplit.Length = 1 Then tmpControl.Items.Add(tmpsplit(0))
            If tmpsplit.Length = 2 Then tmpControl.Items.Add(tmpsplit(0) & "|" & tmpsplit(1))
            ' cflag makes only the first decoded row set the combo box's text.
            If cflag = 0 Then
                If tmpsplit.Length = 1 Then tmpControl.Text = tmpsplit(0)
                If tmpsplit.Length = 2 Then tmpControl.Text = tmpsplit(0) & "|" & tmpsplit(1)
                cflag = 1
            End If
            i = i + 1
        Next
        If i = 0 Then tmpControl.Text = ""
        ' Closes the connection even if the caller opened it, so later queries reopen it through
        ' Open.
        Me.close()
    End Sub

    ''' <summary>
    ''' Two-column rows become keyValuePair items built from the second column and the first column
    ''' converted with CInt, which throws if that column is not numeric.
    ''' </summary>
    Public Sub fillDropList(ByVal tmpSQL As String, ByRef tmpControl As ComboBox, ByVal newVersion As Boolean)

        If connectionFlag = False Then
            Me.Open()
        End If

        Dim i As Integer
        Dim tmpval As String = ""                           'Temperory Object
        Dim tmpsplit() As String
        Dim tmplist() As String                             'Run Query Result
        Dim cflag As Integer

        'Initializaiton
        tmplist = runQuery(tmpSQL)
        cflag = 0

        'Control Code
        tmpControl.Items.Clear()
        i = 0

        'Code
        For Each tmpval In tmplist
            If tmpval = Nothing Then Exit For
            tmpsplit = Split(tmpval, "*")
            If tmpsplit.Length = 1 Then tmpControl.Items.Add(tmpsplit(0))
            If tmpsplit.Length = 2 Then tmpControl.Items.Add(New keyValuePair(tmpsplit(1), CInt(tmpsplit(0))))
            If cflag = 0 Then
                If tmpsplit.Length = 1 Then tmpControl.Text = tmpsplit(0)
                ' For keyed items the first entry is selected by index rather than by setting
                ' Text.
                If tmpsplit.Length = 2 Then tmpControl.SelectedIndex = 0
                cflag = 1
            End If
            i = i + 1
        Next
        ' With no rows the text is cleared as well; the item list was already emptied above.
        If i = 0 Then tmpControl.Text = ""
        Me.close()
    End Sub

    'Fill List Box
    Public Sub fillListBox(ByVal tmpSQL As String, ByRef tmpControl As ListBox)

        If connectionFlag = False Then
            Me.Open()
        End If

        Dim i As Integer
        Dim tmpval As String = ""                           'Temperory Object
        Dim tmpsplit() As String
        Dim tmplist() As String                             'Run Query Result
        Dim cflag As Integer

        'Initializaiton
        tmplist = runQuery(tmpSQL)
        cflag = 0

        'Control Code
        tmpControl.Items.Clear()
        i = 0

        'Code
        For Each tmpval In tmplist
            If tmpval = Nothing Then Exit For
            tmpsplit = Split(tmpval, "*")
            ' Same decoding as fillDropList: one column as it is, two columns as "first|second".
            If tmpsplit.Length = 1 Then tmpControl.Items.Add(tmpsplit(0))
            If tmpsplit.Length = 2 Then tmpControl.Items.Add(tmpsplit(0) & "|" & tmpsplit(1))
            If cflag = 0 Then
                If tmpsplit.Length = 1 Then tmpControl.Text = tmpsplit(0)
                If tmpsplit.Length = 2 Then tmpControl.Text = tmpsplit(0) & "|" & tmpsplit(1)
                cflag = 1
            End If
            i = i + 1
        Next
        If i = 0 Then tmpControl.Text = ""
        Me.close()
    End Sub

    ''' <summary>
    ''' Defaults to no serial-number column and a read-only grid.
    ''' </summary>
    Public Sub fillDataGridView(ByVal inptSQL As String, ByRef inptGridControl As DataGridView)
        fillDataGridView(inptSQL, inptGridControl, False, True)
    End Sub

    ''' <summary>
    ''' This overload leaves the grid editable.
    ''' </summary>
    Public Sub fillDataGridView(ByVal inptSQL As String, ByRef inptGridControl As DataGridView, ByVal inptSNo As Boolean)
        fillDataGridView(inptSQL, inptGridControl, inptSNo, False)
    End Sub

    ''' <summary>
    ''' The grid's columns must already exist, because cells are addressed by index: a row with n
    ''' columns needs n cells, or n+1 when inptSNo is True.
    ''' </summary>
    Public Sub fillDataGridView(ByVal inptSQL As String, ByRef inptGridControl As DataGridView, ByVal inptSNo As Boolean, ByVal inptReadOnly As Boolean)
        'set sno and etc eg Name, mail--->1, Name, mail
        If connectionFlag = False Then
            Me.Open()
        End If

        Dim j As Integer
        Dim strOutput() As String
        Dim index As Integer = 0
        Dim cVal As String

        If inptReadOnly Then
            inptGridControl.ReadOnly = True
        Else
            inptGridControl.ReadOnly = False
        End If

        Dim SNo As Integer = 1
        strOutput = Me.runQuery(inptSQL)
        For Each cVal In strOutput
            If cVal = Nothing Then
                Exit For
            End If
            Dim tmpval As String = cVal

            Dim tmpsplit() As String
            ' Splitting on "*" gives one part per column because runQuery writes a space for
            ' DBNull.
            tmpsplit = tmpval.Split("*"c)


            'Add Rows in grid
            index = inptGridControl.Rows.Add()

            'inserting sno for actual resultset 
            If inptSNo = True Then
                ' Example: three result rows get the serial numbers 1, 2 and 3 in cell 0, and
                ' their values from cell 1 onward.
                inptGridControl.Rows.Item(index).Cells(0).Value = SNo
                SNo = SNo + 1
            End If

            'Fill values in grid
            For j = 0 To tmpsplit.Length - 1
                If inptSNo = True Then
                    inptGridControl.Rows.Item(index).Cells(j + 1).Value = tmpsplit(j)
                Else
                    inptGridControl.Rows.Item(index).Cells(j).Value = tmpsplit(j)
                End If
            Next

        Next

        ' As with the list helpers, the connection is closed afterwards.
        Me.close()


    End Sub
End Class
