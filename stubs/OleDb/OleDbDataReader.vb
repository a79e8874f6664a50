' Stand-in for the Access/Jet OLE DB provider: a forward-only reader over SQLite's rows (or a text
' file's), giving
' Jet's types (Long Integer as Int32, Yes/No as Boolean, Currency as Decimal).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    ''' <summary>
    ''' Forwards most calls to a wrapped DbDataReader and converts on the way out. Whole numbers
    ''' that fit in 32 bits come back as Integer. A column name that two columns share gets its base
    ''' table name prefixed, and the names are cached until NextResult clears them. Close shuts the
    ''' wrapped reader first, then disposes the command and closes the connection it was given, if
    ''' any.
    ''' </summary>
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _command As IDisposable
        Private ReadOnly _inner As DbDataReader
        Private ReadOnly _closeConnection As OleDbConnection
        Private _names() As String

        Friend Sub New(command As IDisposable, inner As DbDataReader, closeConnection As OleDbConnection)
            _command = command
            _inner = inner
            _closeConnection = closeConnection
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            If _inner.IsClosed Then Return
            _inner.Close()
            If _command IsNot Nothing Then _command.Dispose()
            If _closeConnection IsNot Nothing Then _closeConnection.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function Read() As Boolean
            Try
                Return _inner.Read()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex.ErrorCode, ex)
            End Try
        End Function

        Public Overrides Function NextResult() As Boolean
            _names = Nothing
            Return _inner.NextResult()
        End Function

        ''' <summary>Column names as Jet gives them: a name two columns share is qualified by its table.</summary>
        Private Function Names() As String()
            If _names Is Nothing Then
                Dim n(_inner.FieldCount - 1) As String
                For i As Integer = 0 To n.Length - 1
                    n(i) = _inner.GetName(i)
                Next
                Dim schema As DataTable = Nothing
                For i As Integer = 0 To n.Length - 1
                    Dim dup As Boolean = False
                    For j As Integer = 0 To n.Length - 1
                        If j <> i AndAlso String.Equals(_inner.GetName(i), _inner.GetName(j), StringComparison.OrdinalIgnoreCase) Then dup = True
                    Next
                    If dup Then
                        If schema Is Nothing Then schema = _inner.GetSchemaTable()
                        Dim t = If(schema.Columns.Contains("BaseTableName"), Convert.ToString(schema.Rows(i)("BaseTableName")), "")
                        If t <> "" Then n(i) = t & "." & _inner.GetName(i)
                    End If
                Next
                _names = n
            End If
            Return _names
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return Names()(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim n = Names()
            For i As Integer = 0 To n.Length - 1
                If String.Equals(n(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Dim t As Type = _inner.GetFieldType(ordinal)
            ' Unlike the real OleDbDataReader, which reports the column's own type, every 64-bit
            ' column is reported as Integer here. GetValue still hands back a Long for values
            ' outside the 32-bit range, such as 3000000000.
            If t Is GetType(Long) Then Return GetType(Integer)
            Return t
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim v As Object
            Try
                v = _inner.GetValue(ordinal)
            Catch ex As FormatException
                v = _inner.GetString(ordinal)
            End Try
            If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
            Return v
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim t As DataTable = _inner.GetSchemaTable()
            If t Is Nothing Then Return Nothing
            For i As Integer = 0 To t.Rows.Count - 1
                t.Rows(i)("ColumnName") = GetName(i)
                If t.Columns.Contains("DataType") AndAlso t.Rows(i)("DataType") Is GetType(Long) Then t.Rows(i)("DataType") = GetType(Integer)
            Next
            Return t
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me, False)
        End Function

    End Class

End Namespace
