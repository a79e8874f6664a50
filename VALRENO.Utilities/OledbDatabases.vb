Imports System.Data.OleDb
''' <summary>
''' Every call shares one OleDbConnection that OpenConnection opens lazily. LookUpValue and the
''' Record aggregates close it after their query, while ExecuteSQLStatement, ColumnExists and
''' UpdateValue leave it open for the next call.
''' </summary>
Public Class OledbDatabases
    ' Microsoft Access Database connection class. If you need streamlined database calls to Access .mdb's and
    ' you would rather do minimal wiring, then this class is for you 
    ' *** Use at discression of programmer, Data Classes ONLY ***

    Private cnn As OleDbConnection
    ''' <summary>
    ''' Error from the last open, statement or scalar query; OpenConnection resets it to Nothing at
    ''' the start of each call that goes through it.
    ''' </summary>
    Private _ex As Exception
    Public ReadOnly Property returnedException() As Exception
        Get
            Return _ex
        End Get
    End Property
    ''' <summary>
    ''' The caller's connection is used as given, and this class may open and close it.
    ''' </summary>
    Public Sub New(ByVal connection As OleDbConnection)
        cnn = connection
    End Sub
    Public Sub New(ByVal ConnectionString As OleDbConnectionStringBuilder)
        cnn = New OleDbConnection(ConnectionString.ConnectionString)
    End Sub
    ''' <summary>
    ''' Builds a shared-mode Jet connection string through MdbManagement; nothing is opened until
    ''' the first query.
    ''' </summary>
    Public Sub New(ByVal mdbFilePath As String, _
                   Optional ByVal dbPassword As String = Nothing, _
                   Optional ByVal sysDatabaseFile As String = Nothing, _
                   Optional ByVal sysUserID As String = Nothing, _
                   Optional ByVal sysPassword As String = Nothing)
        Dim MDB As New MdbManagement
        cnn = New OleDbConnection(MDB.CreateConnectionString(mdbFilePath, dbPassword, sysDatabaseFile, sysUserID, sysPassword, MdbManagement.dbShareModes.Share))
        _ex = Nothing
    End Sub


    ''' <summary>
    ''' Returns True when the connection is already open or opens now. When Open fails, Exit
    ''' Function returns the default False and the error stays in _ex.
    ''' </summary>
    Private Function OpenConnection() As Boolean
        _ex = Nothing
        If cnn.State <> ConnectionState.Open Then
            Try
                cnn.Open()
            Catch ex As Exception
                _ex = ex
                Exit Function
            End Try
        End If
        Return True
    End Function
#Region " SQL Functions "
    ''' <summary>
    ''' Runs one statement in its own transaction, committed on success, or rolled back with the
    ''' error kept on failure. If the open fails, Return Nothing yields False.
    ''' </summary>
    Public Function ExecuteSQLStatement(ByVal SQL As String) As Boolean
        Dim cmd As OleDbCommand
        Dim trans As OleDbTransaction
        If Not OpenConnection() Then Return Nothing
        cmd = New OleDbCommand
        ' BeginTransaction needs an open connection, which is why OpenConnection runs first.
        trans = cnn.BeginTransaction
        cmd.Connection = cnn
        cmd.Transaction = trans
        Try
            cmd.CommandText = SQL
            cmd.ExecuteNonQuery()
            trans.Commit()
            Return True
        Catch ex As Exception
            _ex = ex
            trans.Rollback()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Has no declared return type, so it returns Object. A failed query or a DBNull result becomes
    ''' 0; for example "SELECT Max(x) FROM T" on an empty table gives DBNull and so returns 0.
    ''' </summary>
    Public Function ExecuteSQLScalar(ByVal SQL As String)
        If Not OpenConnection() Then Return 0
        Dim retResults As Object
        Try
            retResults = ReturnValue(SQL)
        Catch ex As Exception
            retResults = Nothing
        End Try
        ' Or evaluates both sides, which is harmless here because IsDBNull(Nothing) is False.
        If retResults Is Nothing Or IsDBNull(retResults) Then retResults = 0
        Return retResults
    End Function
    ''' <summary>
    ''' Returns Nothing on an open or execute failure (with the error in _ex) and also when the
    ''' query yields no row, so callers cannot tell these apart.
    ''' </summary>
    Private Function ReturnValue(ByVal sql As String) As Object
        If Not OpenConnection() Then Return Nothing
        Dim cmd As OleDbCommand
        cmd = New OleDbCommand(sql, cnn)
        Try
            Return cmd.ExecuteScalar
        Catch ex As Exception
            _ex = ex
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns only the first column of the first row. whereClause is appended verbatim after
    ''' WHERE; for example ("Amount", "T", "ID=3") runs "SELECT T.Amount FROM T WHERE ID=3".
    ''' </summary>
    Public Function LookUpValue(ByVal fieldName As String, ByVal tableName As String, Optional ByVal whereClause As String = Nothing) As Object
        Dim retObj As Object
        Dim sql As String
        ' Construct sql string
        sql = "SELECT " & tableName & "." & fieldName & " FROM " & tableName & _
        IIf(whereClause = Nothing, "", " WHERE " & whereClause)
        ' Return value
        retObj = ReturnValue(sql)
        ' Closing after each lookup means the next call reopens the connection.
        cnn.Close()
        Return retObj
    End Function
    ''' <summary>
    ''' Count skips rows where fieldName is Null, and the result is aliased to fieldName. A failed
    ''' query (Nothing) becomes 0 before the conversion to Integer.
    ''' </summary>
    Public Function RecordCount(ByVal fieldName As String, ByVal tableName As String, Optional ByVal whereClause As String = Nothing) As Integer
        Dim retObj As Object
        Dim sql As String
        ' Construct sql string
        sql = "SELECT Count(" & tableName & "." & fieldName & ") AS " & fieldName & " FROM " & tableName & _
        IIf(whereClause = Nothing, "", " WHERE " & whereClause)
        ' Return value
        retObj = ReturnValue(sql)
        cnn.Close()
        If retObj Is Nothing Then retObj = 0
        Return retObj
    End Function
    ''' <summary>
    ''' Gives DBNull when no row matches and Nothing on failure; unlike ExecuteSQLScalar, neither is
    ''' turned into 0.
    ''' </summary>
    Public Function RecordMax(ByVal fieldName As String, ByVal tableName As String, Optional ByVal whereClause As String = Nothing) As Object
        Dim retObj As Object
        Dim sql As String
        ' Construct sql string
        sql = "SELECT Max(" & tableName & "." & fieldName & ") AS " & fieldName & " FROM " & tableName & _
        IIf(whereClause = Nothing, "", " WHERE " & whereClause)
        ' Return value
        retObj = ReturnValue(sql)
        cnn.Close()
        Return retObj
    End Function
    ''' <summary>
    ''' Same empty and failure results as RecordMax, but with the minimum.
    ''' </summary>
    Public Function RecordMin(ByVal fieldName As String, ByVal tableName As String, Optional ByVal whereClause As String = Nothing) As Object
        Dim retObj As Object
        Dim sql As String
        ' Construct sql string
        sql = "SELECT Min(" & tableName & "." & fieldName & ") AS " & fieldName & " FROM " & tableName & _
        IIf(whereClause = Nothing, "", " WHERE " & whereClause)
        ' Return value
        retObj = ReturnValue(sql)
        cnn.Close()
        Return retObj
    End Function
    ''' <summary>
    ''' Sum gives DBNull when no row matches or every value is Null, and Nothing on failure.
    ''' </summary>
    Public Function RecordSum(ByVal fieldName As String, ByVal tableName As String, Optional ByVal whereClause As String = Nothing) As Object
        Dim retObj As Object
        Dim sql As String
        ' Construct sql string
        sql = "SELECT Sum(" & tableName & "." & fieldName & ") AS " & fieldName & " FROM " & tableName & _
        IIf(whereClause = Nothing, "", " WHERE " & whereClause)
        ' Return value
        retObj = ReturnValue(sql)
        cnn.Close()
        Return retObj
    End Function
    ''' <summary>
    ''' The SELECT runs only to see whether it succeeds, and the connection is left open afterwards.
    ''' A failed open returns Nothing, which becomes False.
    ''' </summary>
    Public Function ColumnExists(ByVal ColumnName As String, ByVal TableName As String) As Boolean
        ' This is done using the error trap. If the Column exists in the Table,
        ' no error will be generated when executed. If it does not exist, an error 
        ' will be generated.
        If Not OpenConnection() Then Return Nothing
        Dim retResults As Boolean
        Dim strSQL As String = "SELECT " & TableName & "." & ColumnName & " FROM " & TableName
        Dim objCmd As New OleDbCommand(strSQL, cnn)
        Try
            objCmd.ExecuteNonQuery()
            retResults = True
        Catch gex As Exception
            retResults = False
        End Try
        Return retResults
    End Function
    ''' <summary>
    ''' With "*" the query becomes "SELECT T.* FROM T", so it succeeds whenever the table exists.
    ''' </summary>
    Public Function TableExists(ByVal TableName As String) As Boolean
        Return ColumnExists("*", TableName)
    End Function
    ''' <summary>
    ''' The new value goes in as one positional OLE DB parameter, while the names and whereClause
    ''' are joined into the text. A failure returns False without storing the error.
    ''' </summary>
    Public Function UpdateValue(ByVal fieldName As String, ByVal tableName As String, ByVal newValue As Object, Optional ByVal whereClause As String = Nothing) As Boolean
        If Not OpenConnection() Then Return Nothing
        Dim retResults As Boolean
        ' Construct sql string
        Dim strSQL As String = "UPDATE " & tableName & " SET " & tableName & "." & fieldName & "=?" & IIf(whereClause = Nothing, "", " WHERE " & whereClause)
        Dim objCmd As New OleDbCommand(strSQL, cnn)
        ' Nothing is sent as DBNull, so the column is set to Null.
        objCmd.Parameters.AddWithValue("?", IIf(newValue Is Nothing, DBNull.Value, newValue))
        Try
            objCmd.ExecuteNonQuery()
            retResults = True
        Catch gex As Exception
            retResults = False
        End Try
        Return retResults
    End Function
#End Region
End Class
