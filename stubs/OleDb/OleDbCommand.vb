' Stand-in for the Access/Jet OLE DB provider: a command runs its Jet SQL, rewritten for SQLite
' (JetSql), with its "?" parameters bound by position.
Imports System.ComponentModel
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand
        Implements ICloneable

        Private _text As String = ""
        Private _type As CommandType = CommandType.Text
        Private _timeout As Integer = 30
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        <DefaultValue("")>
        Public Overrides Property CommandText As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' Any value is stored here, and it is never passed to the SQLite command, so no timeout
        ''' applies to execution; the provider's OleDbCommand rejects a negative value with
        ''' ArgumentException.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
            Get
                Return _timeout
            End Get
            Set(value As Integer)
                _timeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _type
            End Get
            Set(value As CommandType)
                _type = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        ''' <summary>
        ''' The empty body means a running command is never stopped, unlike the provider, which
        ''' tries to cancel execution.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' The empty body means nothing is prepared and no open connection is required, unlike the
        ''' provider, which throws InvalidOperationException on a connection that is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim c As New OleDbCommand(_text, _connection, _transaction)
            c.CommandType = _type
            c.CommandTimeout = _timeout
            c.UpdatedRowSource = _updatedRowSource
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(CType(p.Clone(), OleDbParameter))
            Next
            Return c
        End Function

        ''' <summary>The SQLite command for this Jet command: SQL rewritten, parameters bound by position.</summary>
        Private Function Prepared() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("Connection must be open; the current state is closed.")
            Dim sql As String = _text
            ' A StoredProcedure name is read like a TableDirect name, as a table or view whose
            ' rows are all selected, unlike the provider, which runs the stored query.
            If _type = CommandType.StoredProcedure OrElse _type = CommandType.TableDirect Then sql = "SELECT * FROM [" & sql.Trim().Trim("["c, "]"c) & "]"
            Dim count As Integer
            sql = JetSql.Rewrite(sql, _connection, count)
            If count > _parameters.Count Then Throw New OleDbException("No value given for one or more required parameters.", -2147217904)
            Dim cmd As New SqliteCommand(sql, _connection.Sqlite)
            ' The connection's open transaction is taken whatever the Transaction property holds;
            ' the provider throws InvalidOperationException when a command on a connection with a
            ' pending transaction has none or another one set.
            If _connection.CurrentTransaction IsNot Nothing Then cmd.Transaction = _connection.CurrentTransaction.Inner
            For i As Integer = 0 To count - 1
                cmd.Parameters.Add(New SqliteParameter() With {.Value = _parameters(i).SqliteValue()})
            Next
            Return cmd
        End Function

        Private Shared Function Failure(ex As SqliteException) As OleDbException
            Return New OleDbException(ex.Message.Replace("SQLite error" & vbCrLf, ""), ex.ErrorCode, ex)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            If _connection IsNot Nothing AndAlso _connection.IsamKind = "excel" AndAlso _connection.State = ConnectionState.Open Then Return Isam.InsertExcel(_connection, _text, _parameters)
            Using cmd = Prepared()
                Try
                    Dim n As Integer = cmd.ExecuteNonQuery()
                    If JetSql.IsDdl(cmd.CommandText) Then _connection.TextColumns = Nothing : n = 0
                    Return n
                Catch ex As SqliteException
                    Throw Failure(ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader()
                If r.FieldCount > 0 AndAlso r.Read() Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Dim closeWith As OleDbConnection = If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing)
            If _connection IsNot Nothing AndAlso _connection.IsamKind = "text" AndAlso _connection.State = ConnectionState.Open Then
                Return New OleDbDataReader(Nothing, Isam.ReadText(OleDbConnection.LocalPath(_connection.DataSource), _text).CreateDataReader(), closeWith)
            End If
            Dim cmd = Prepared()
            Try
                Return New OleDbDataReader(cmd, cmd.ExecuteReader(behavior And Not CommandBehavior.CloseConnection), closeWith)
            Catch ex As SqliteException
                cmd.Dispose()
                Throw Failure(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

    End Class

End Namespace
