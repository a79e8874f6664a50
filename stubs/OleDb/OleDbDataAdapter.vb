' Stand-in for the Access/Jet OLE DB provider: the data adapter (Fill/Update through the base
' DbDataAdapter, with RowUpdating/RowUpdated) and the command builder.
Imports System.ComponentModel
Imports System.Data.Common

Namespace System.Data.OleDb

    Public Delegate Sub OleDbRowUpdatingEventHandler(sender As Object, e As OleDbRowUpdatingEventArgs)
    Public Delegate Sub OleDbRowUpdatedEventHandler(sender As Object, e As OleDbRowUpdatedEventArgs)

    Public NotInheritable Class OleDbRowUpdatingEventArgs
        Inherits RowUpdatingEventArgs

        Public Sub New(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows Property Command As OleDbCommand
            Get
                Return CType(MyBase.Command, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.Command = value
            End Set
        End Property
    End Class

    Public NotInheritable Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows ReadOnly Property Command As OleDbCommand
            Get
                Return CType(MyBase.Command, OleDbCommand)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The provider's Fill overloads that take an ADO Recordset object are absent here, so only the
    ''' base DbDataAdapter overloads are available.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter, ICloneable

        ' Own command fields: the base class's SelectCommand reads them back through IDbDataAdapter,
        ' so forwarding these to the base would recurse.
        Private _select, _insert, _update, _delete As OleDbCommand

        Public Event RowUpdating As OleDbRowUpdatingEventHandler
        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            _select = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            _select = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            _select = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Private Sub New(from As OleDbDataAdapter)
            MyBase.New(from)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return _select
            End Get
            Set(value As OleDbCommand)
                _select = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return _insert
            End Get
            Set(value As OleDbCommand)
                _insert = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return _update
            End Get
            Set(value As OleDbCommand)
                _update = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return _delete
            End Get
            Set(value As OleDbCommand)
                _delete = value
            End Set
        End Property

        Private Property IDbSelect As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return _select
            End Get
            Set(value As IDbCommand)
                _select = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbInsert As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return _insert
            End Get
            Set(value As IDbCommand)
                _insert = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbUpdate As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return _update
            End Get
            Set(value As IDbCommand)
                _update = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDelete As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return _delete
            End Get
            Set(value As IDbCommand)
                _delete = CType(value, OleDbCommand)
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatedEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Function CreateRowUpdatingEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As DataTableMapping) As RowUpdatingEventArgs
            Return New OleDbRowUpdatingEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, CType(value, OleDbRowUpdatingEventArgs))
        End Sub

        Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, CType(value, OleDbRowUpdatedEventArgs))
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim a As New OleDbDataAdapter(Me)
            If _select IsNot Nothing Then a._select = CType(_select.Clone(), OleDbCommand)
            If _insert IsNot Nothing Then a._insert = CType(_insert.Clone(), OleDbCommand)
            If _update IsNot Nothing Then a._update = CType(_update.Clone(), OleDbCommand)
            If _delete IsNot Nothing Then a._delete = CType(_delete.Clone(), OleDbCommand)
            Return a
        End Function

    End Class

    ''' <summary>
    ''' QuoteIdentifier and UnquoteIdentifier are not overridden, so they throw
    ''' NotSupportedException from DbCommandBuilder, unlike the provider's builder; its shared
    ''' DeriveParameters is absent too.
    ''' </summary>
    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
        End Sub

        Public Sub New(adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As OleDbDataAdapter
            Get
                Return CType(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return CType(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return CType(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return CType(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        ''' <summary>
        ''' The OleDbType is chosen from the column's .NET type, so an Int32 column gets VarWChar
        ''' and a Decimal one gets Currency; the provider's builder takes the type from the schema's
        ''' ProviderType and also sets precision and scale.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, datarow As DataRow, statementType As StatementType, whereClause As Boolean)
            Dim t = TryCast(datarow(SchemaTableColumn.DataType), Type)
            If t IsNot Nothing Then
                Select Case Type.GetTypeCode(t)
                    Case TypeCode.Boolean : CType(parameter, OleDbParameter).OleDbType = OleDbType.Boolean
                    Case TypeCode.DateTime : CType(parameter, OleDbParameter).OleDbType = OleDbType.Date
                    Case TypeCode.Decimal : CType(parameter, OleDbParameter).OleDbType = OleDbType.Currency
                    ' The builder reuses its parameters for each row's changed columns: one typed for another column gets the default back.
                    Case Else : CType(parameter, OleDbParameter).OleDbType = OleDbType.VarWChar
                End Select
            End If
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            Dim a = CType(adapter, OleDbDataAdapter)
            If adapter Is MyBase.DataAdapter Then
                RemoveHandler a.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler a.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As OleDbRowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

End Namespace
