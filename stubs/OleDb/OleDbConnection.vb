' Stand-in for the Access/Jet OLE DB provider (System.Data.OleDb), which Mono lacks: the connection
' opens the file named by a Jet connection string's Data Source as an SQLite database.
Imports System.ComponentModel
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection
        Implements ICloneable

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed
        Friend Sqlite As SqliteConnection
        Friend CurrentTransaction As OleDbTransaction
        Friend TextColumns As Dictionary(Of String, Boolean)
        ' "text" or "excel" when Extended Properties names one of Jet's ISAMs; "" for a database.
        Friend IsamKind As String = ""
        Friend Workbook As NPOI.SS.UserModel.IWorkbook
        Friend WorkbookChanged As Boolean

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        <DefaultValue(""), RefreshProperties(RefreshProperties.All)>
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                ' Any string is kept, and a malformed one only makes every part read as empty; the
                ' provider throws ArgumentException when a malformed connection string is set.
                _connectionString = If(value, "")
            End Set
        End Property

        Private Function Part(key As String) As String
            Dim b As New DbConnectionStringBuilder()
            Try
                b.ConnectionString = _connectionString
            Catch ex As ArgumentException
                Return ""
            End Try
            Dim v As Object = Nothing
            If b.TryGetValue(key, v) AndAlso v IsNot Nothing Then Return v.ToString().Trim()
            Return ""
        End Function

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Part("Data Source")
            End Get
        End Property

        Public ReadOnly Property Provider As String
            Get
                Return Part("Provider")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' This fixed value ignores any Connect Timeout in the connection string, which the
        ''' provider reads here.
        ''' </summary>
        Public Overrides ReadOnly Property ConnectionTimeout As Integer
            Get
                Return 15
            End Get
        End Property

        ''' <summary>
        ''' This fixed value is returned even when the connection is closed, where the provider
        ''' throws InvalidOperationException instead of asking the data source for its version.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        <Browsable(False)>
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        ''' <summary>The Data Source as a path of this machine: '\' becomes '/', a drive letter is dropped.</summary>
        Friend Shared Function LocalPath(source As String) As String
            Dim p As String = source.Trim().Replace("\"c, "/"c)
            If p.Length >= 2 AndAlso p(1) = ":"c AndAlso Char.IsLetter(p(0)) Then p = p.Substring(2)
            ' SQLite opens the name as given: take the file's own spelling when only the case differs.
            Dim dir = IO.Path.GetDirectoryName(p)
            If IO.Directory.Exists(If(dir = "", ".", dir)) Then
                Dim names = IO.Directory.GetFileSystemEntries(If(dir = "", ".", dir)).Select(Function(f) IO.Path.GetFileName(f)).ToList()
                Dim found = names.FirstOrDefault(Function(f) String.Equals(f, IO.Path.GetFileName(p), StringComparison.OrdinalIgnoreCase))
                If Not names.Contains(IO.Path.GetFileName(p)) AndAlso found IsNot Nothing Then p = IO.Path.Combine(dir, found)
            End If
            Return p
        End Function

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = LocalPath(DataSource)
            If path = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim ext = Part("Extended Properties").ToLowerInvariant()
            IsamKind = If(ext.StartsWith("text", StringComparison.Ordinal), "text", If(ext.StartsWith("excel", StringComparison.Ordinal), "excel", ""))
            If IsamKind = "text" Then
                If Not IO.Directory.Exists(path) Then Throw New OleDbException("'" & DataSource & "' is not a valid path.", -2147467259)
                SetOpen()
                Return
            End If
            If Not IO.File.Exists(path) Then Throw New OleDbException("Could not find file '" & DataSource & "'.", -2147467259)
            If IsamKind = "excel" Then SetOpen() : Return
            JetFunctions.RegisterAll()
            Dim c As New SqliteConnection("Data Source=" & path & ";Version=3;FailIfMissing=True;Default Timeout=30")
            Try
                c.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex.ErrorCode, ex)
            End Try
            Sqlite = c
            SetOpen()
        End Sub

        Private Sub SetOpen()
            _state = ConnectionState.Open
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _state = ConnectionState.Closed Then Return
            If CurrentTransaction IsNot Nothing Then CurrentTransaction.Rollback()
            If Sqlite IsNot Nothing Then Sqlite.Close() : Sqlite.Dispose() : Sqlite = Nothing
            If WorkbookChanged Then Isam.Save(Me)
            Workbook = Nothing
            WorkbookChanged = False
            TextColumns = Nothing
            _state = ConnectionState.Closed
            OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return BeginTransaction(IsolationLevel.ReadCommitted)
        End Function

        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As OleDbTransaction
            Return CType(BeginDbTransaction(isolationLevel), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If _state <> ConnectionState.Open Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            If CurrentTransaction IsNot Nothing Then Throw New InvalidOperationException("OleDbConnection does not support parallel transactions.")
            ' The isolation level is only stored for the IsolationLevel property; the SQLite
            ' transaction is begun without it, while the provider asks the data source for that
            ' level.
            CurrentTransaction = New OleDbTransaction(Me, Sqlite.BeginTransaction(), isolationLevel)
            Return CurrentTransaction
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New OleDbConnection(_connectionString)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Whether a column of this name holds text (for Jet's '+' between strings), read from the file's tables.</summary>
        Friend Function IsTextColumn(table As String, column As String) As Boolean?
            If TextColumns Is Nothing Then
                TextColumns = New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
                Dim names As New List(Of String)
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type IN ('table','view')", Sqlite)
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            names.Add(r.GetString(0))
                        End While
                    End Using
                End Using
                For Each t In names
                    Try
                        Using cmd As New SqliteCommand("PRAGMA table_info([" & t & "])", Sqlite)
                            Using r = cmd.ExecuteReader()
                                While r.Read()
                                    Dim col As String = r.GetString(1)
                                    Dim isText As Boolean = Convert.ToString(r.GetValue(2)).ToUpperInvariant().Contains("TEXT") OrElse Convert.ToString(r.GetValue(2)).ToUpperInvariant().Contains("CHAR")
                                    TextColumns(t & "." & col) = isText
                                    Dim prior As Boolean
                                    If TextColumns.TryGetValue(col, prior) Then
                                        If prior <> isText Then TextColumns.Remove(col) : TextColumns("?" & col) = True
                                    ElseIf Not TextColumns.ContainsKey("?" & col) Then
                                        TextColumns(col) = isText
                                    End If
                                End While
                            End Using
                        End Using
                    Catch ex As SqliteException
                    End Try
                Next
            End If
            Dim v As Boolean
            If table <> "" AndAlso TextColumns.TryGetValue(table & "." & column, v) Then Return v
            If TextColumns.TryGetValue(column, v) Then Return v
            Return Nothing
        End Function

    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _level As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction, level As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _level = level
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return _level
            End Get
        End Property

        Public Overrides Sub Commit()
            If Inner Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            Inner.Commit()
            Done()
        End Sub

        Public Overrides Sub Rollback()
            If Inner Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            Inner.Rollback()
            Done()
        End Sub

        Private Sub Done()
            Inner.Dispose()
            Inner = Nothing
            If _connection.CurrentTransaction Is Me Then _connection.CurrentTransaction = Nothing
        End Sub

    End Class

    <Serializable>
    Public NotInheritable Class OleDbException
        Inherits DbException

        ''' <summary>
        ''' This constructor is public, unlike the provider's OleDbException, which has no public
        ''' constructor; this class also lacks the Errors collection that the provider's
        ''' OleDbException carries.
        ''' </summary>
        Public Sub New(message As String, errorCode As Integer, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
            HResult = errorCode
        End Sub

    End Class

    ''' <summary>
    ''' Only DataSource, Provider and FileName are typed here; the provider's builder also has typed
    ''' OleDbServices and PersistSecurityInfo properties.
    ''' </summary>
    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Private Function Value(key As String) As String
            Dim v As Object = Nothing
            If TryGetValue(key, v) AndAlso v IsNot Nothing Then Return v.ToString()
            Return ""
        End Function

        Public Property DataSource As String
            Get
                Return Value("Data Source")
            End Get
            Set(v As String)
                Me("Data Source") = v
            End Set
        End Property

        Public Property Provider As String
            Get
                Return Value("Provider")
            End Get
            Set(v As String)
                Me("Provider") = v
            End Set
        End Property

        Public Property FileName As String
            Get
                Return Value("File Name")
            End Get
            Set(v As String)
                Me("File Name") = v
            End Set
        End Property

    End Class

End Namespace
