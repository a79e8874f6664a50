Option Strict Off
Option Explicit On

''' <summary>The members of the typed tables and rows that no other piece holds.</summary>
Partial Public Class dsClientData

    Partial Public Class tblF4807DDataTable
        Private columnF4807DID As Global.System.Data.DataColumn

        Private columnEntityID As Global.System.Data.DataColumn

        Private columnPayeeID As Global.System.Data.DataColumn

        Private columnCustomerNo As Global.System.Data.DataColumn

        Private columnLine04Acc As Global.System.Data.DataColumn

        Private columnLine04Tot As Global.System.Data.DataColumn

        Private columnLine04Int As Global.System.Data.DataColumn

        Private columnLine05Acc As Global.System.Data.DataColumn

        Private columnLine05Tot As Global.System.Data.DataColumn

        Private columnLine05Int As Global.System.Data.DataColumn

        Private columnLine06Acc As Global.System.Data.DataColumn

        Private columnLine06Tot As Global.System.Data.DataColumn

        Private columnLine06Int As Global.System.Data.DataColumn

        Private columnLine07Acc As Global.System.Data.DataColumn

        Private columnLine07Tot As Global.System.Data.DataColumn

        Private columnLine07Int As Global.System.Data.DataColumn

        Private columnLine08Acc As Global.System.Data.DataColumn

        Private columnLine08Tot As Global.System.Data.DataColumn

        Private columnLine08Int As Global.System.Data.DataColumn

        Private columnLine09Acc As Global.System.Data.DataColumn

        Private columnLine09Tot As Global.System.Data.DataColumn

        Private columnLine09Int As Global.System.Data.DataColumn

        Private columnLine10Acc As Global.System.Data.DataColumn

        Private columnLine10Tot As Global.System.Data.DataColumn

        Private columnLine10Int As Global.System.Data.DataColumn

        Private columnControlNo As Global.System.Data.DataColumn

        Private columnEFiled As Global.System.Data.DataColumn

        Private columnEfiledDate As Global.System.Data.DataColumn

        Private columnAmendedDate As Global.System.Data.DataColumn

        Private columnLine01Acc As Global.System.Data.DataColumn

        Private columnLine01Tot As Global.System.Data.DataColumn

        Private columnLine01Int As Global.System.Data.DataColumn

        Private columnLine02Acc As Global.System.Data.DataColumn

        Private columnLine02Tot As Global.System.Data.DataColumn

        Private columnLine02Int As Global.System.Data.DataColumn

        Private columnLine03Acc As Global.System.Data.DataColumn

        Private columnLine03Tot As Global.System.Data.DataColumn

        Private columnLine03Int As Global.System.Data.DataColumn

        Private columnF4807DDup As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4807D"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F4807DIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807DID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F4807DDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807DDup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4807DRow
            Get
                Return CType(Me.Rows(index),tblF4807DRow)
            End Get
        End Property

        Public Event tblF4807DRowChanging As tblF4807DRowChangeEventHandler

        Public Event tblF4807DRowChanged As tblF4807DRowChangeEventHandler

        Public Event tblF4807DRowDeleting As tblF4807DRowChangeEventHandler

        Public Event tblF4807DRowDeleted As tblF4807DRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblF4807DRow(ByVal row As tblF4807DRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807DDataTable = CType(MyBase.Clone,tblF4807DDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807DDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnF4807DID = MyBase.Columns("F4807DID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
            Me.columnLine04Acc = MyBase.Columns("Line04Acc")
            Me.columnLine04Tot = MyBase.Columns("Line04Tot")
            Me.columnLine04Int = MyBase.Columns("Line04Int")
            Me.columnLine05Acc = MyBase.Columns("Line05Acc")
            Me.columnLine05Tot = MyBase.Columns("Line05Tot")
            Me.columnLine05Int = MyBase.Columns("Line05Int")
            Me.columnLine06Acc = MyBase.Columns("Line06Acc")
            Me.columnLine06Tot = MyBase.Columns("Line06Tot")
            Me.columnLine06Int = MyBase.Columns("Line06Int")
            Me.columnLine07Acc = MyBase.Columns("Line07Acc")
            Me.columnLine07Tot = MyBase.Columns("Line07Tot")
            Me.columnLine07Int = MyBase.Columns("Line07Int")
            Me.columnLine08Acc = MyBase.Columns("Line08Acc")
            Me.columnLine08Tot = MyBase.Columns("Line08Tot")
            Me.columnLine08Int = MyBase.Columns("Line08Int")
            Me.columnLine09Acc = MyBase.Columns("Line09Acc")
            Me.columnLine09Tot = MyBase.Columns("Line09Tot")
            Me.columnLine09Int = MyBase.Columns("Line09Int")
            Me.columnLine10Acc = MyBase.Columns("Line10Acc")
            Me.columnLine10Tot = MyBase.Columns("Line10Tot")
            Me.columnLine10Int = MyBase.Columns("Line10Int")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnLine01Acc = MyBase.Columns("Line01Acc")
            Me.columnLine01Tot = MyBase.Columns("Line01Tot")
            Me.columnLine01Int = MyBase.Columns("Line01Int")
            Me.columnLine02Acc = MyBase.Columns("Line02Acc")
            Me.columnLine02Tot = MyBase.Columns("Line02Tot")
            Me.columnLine02Int = MyBase.Columns("Line02Int")
            Me.columnLine03Acc = MyBase.Columns("Line03Acc")
            Me.columnLine03Tot = MyBase.Columns("Line03Tot")
            Me.columnLine03Int = MyBase.Columns("Line03Int")
            Me.columnF4807DDup = MyBase.Columns("F4807DDup")
        End Sub
    End Class

    Partial Public Class tblF4807DRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.CustomerNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine04AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line04AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine05AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line05AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine06AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line06AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine07AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line07AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine08AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line08AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine09AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line09AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine10AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line10AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.ControlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807D.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D.AmendedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.AmendedDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Acc() As String
            Get
                If Me.IsLine01AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807D.Line01AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D.Line01AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine01AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line01AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.Line01TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Tot' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.Line01TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.Line01IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Int' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.Line01IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Acc() As String
            Get
                If Me.IsLine02AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807D.Line02AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D.Line02AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine02AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D.Line02AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.Line02TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Tot' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.Line02TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.Line02IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Int' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.Line02IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Acc() As String
            Get
                If Me.IsLine03AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807D.Line03AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D.Line03AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.Line03TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Tot' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.Line03TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.Line03IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Int' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.Line03IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4807DDup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D.F4807DDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807DDup' in table 'tblF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D.F4807DDupColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class tblPayeesDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPayeesRowDeleting(Me, New tblPayeesRowChangeEvent(CType(e.Row,tblPayeesRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPayeesRow(ByVal row As tblPayeesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblPayeesRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeZipColumn)
        End Function
    End Class

    Partial Public Class tblSortSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSortSettingsRow)

        Private columnSortSettingID As Global.System.Data.DataColumn

        Private columnTableName As Global.System.Data.DataColumn

        Private columnFieldName As Global.System.Data.DataColumn

        Private columnSortOrder As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortSettingID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsRow)
            End Get
        End Property

        Public Event tblSortSettingsRowChanging As tblSortSettingsRowChangeEventHandler

        Public Event tblSortSettingsRowChanged As tblSortSettingsRowChangeEventHandler

        Public Event tblSortSettingsRowDeleting As tblSortSettingsRowChangeEventHandler

        Public Event tblSortSettingsRowDeleted As tblSortSettingsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsDataTable = CType(MyBase.Clone,tblSortSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSortSettingID = New Global.System.Data.DataColumn("SortSettingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortSettingID)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSortSettingID}, true))
            Me.columnSortSettingID.AutoIncrement = true
            Me.columnSortSettingID.AllowDBNull = false
            Me.columnSortSettingID.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSortSettingsRow() As tblSortSettingsRow
            Return CType(Me.NewRow,tblSortSettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSortSettingsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSortSettingsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSortSettingsRowChanged(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSortSettingsRowChanging(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSortSettingsRowDeleted(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSortSettingsRowDeleting(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSortSettingsRow(ByVal row As tblSortSettingsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblSortSettingsRow
        Inherits Global.System.Data.DataRow

        Private tabletblSortSettings As tblSortSettingsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettings = CType(Me.Table,tblSortSettingsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortSettingID() As Integer
            Get
                Return CType(Me(Me.tabletblSortSettings.SortSettingIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSortSettings.SortSettingIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TableName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.TableNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.FieldNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.SortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortOrder' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.SortOrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class tblBasicInfoDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBasicInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property
    End Class

    Partial Public Class tblBasicInfoRow
        Inherits Global.System.Data.DataRow

        Private tabletblBasicInfo As tblBasicInfoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBasicInfo = CType(Me.Table,tblBasicInfoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityID() As Integer
            Get
                Return CType(Me(Me.tabletblBasicInfo.EntityIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBasicInfo.EntityIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIDNumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress1' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress2' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalCity' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalState() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalState' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalZip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalZip' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPhysicalAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPhysicalAddress1' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPhysicalAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPhysicalAddress2' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPhysicalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPhysicalCity' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPhysicalState() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPhysicalState' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPhysicalZip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPhysicalZip' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPhone' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyTaxYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTaxYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTaxYear' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyBankAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyBankAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyBankAcct' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ContactPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPerson' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CreatedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedBy' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CreatedByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CreatedDateTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPIN() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPIN' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyMuninID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyMuninIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyMuninID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyMuninIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyIndustrialCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIndustrialCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class tblElectronicFilingDataTable
        Private columnEntityID As Global.System.Data.DataColumn

        Private columnPayeeID As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnSocialSecurityNo As Global.System.Data.DataColumn

        Private columnPayeeCode As Global.System.Data.DataColumn

        Private columnPayeeAddress1 As Global.System.Data.DataColumn

        Private columnPayeeAddress2 As Global.System.Data.DataColumn

        Private columnPayeeCity As Global.System.Data.DataColumn

        Private columnPayeeState As Global.System.Data.DataColumn

        Private columnPayeeZip As Global.System.Data.DataColumn

        Private columnTypeOfBusiness As Global.System.Data.DataColumn

        Private columnCustomerNo As Global.System.Data.DataColumn

        Private columnLine01Acc As Global.System.Data.DataColumn

        Private columnLine01Tot As Global.System.Data.DataColumn

        Private columnLine01Int As Global.System.Data.DataColumn

        Private columnLine02Acc As Global.System.Data.DataColumn

        Private columnLine02Tot As Global.System.Data.DataColumn

        Private columnLine02Int As Global.System.Data.DataColumn

        Private columnLine03Acc As Global.System.Data.DataColumn

        Private columnLine03Tot As Global.System.Data.DataColumn

        Private columnLine03Int As Global.System.Data.DataColumn

        Private columnLine04Acc As Global.System.Data.DataColumn

        Private columnLine04Tot As Global.System.Data.DataColumn

        Private columnLine04Int As Global.System.Data.DataColumn

        Private columnLine05Acc As Global.System.Data.DataColumn

        Private columnLine05Tot As Global.System.Data.DataColumn

        Private columnLine05Int As Global.System.Data.DataColumn

        Private columnLine06Acc As Global.System.Data.DataColumn

        Private columnLine06Tot As Global.System.Data.DataColumn

        Private columnLine06Int As Global.System.Data.DataColumn

        Private columnLine07Acc As Global.System.Data.DataColumn

        Private columnLine07Tot As Global.System.Data.DataColumn

        Private columnLine07Int As Global.System.Data.DataColumn

        Private columnLine08Acc As Global.System.Data.DataColumn

        Private columnLine08Tot As Global.System.Data.DataColumn

        Private columnLine08Int As Global.System.Data.DataColumn

        Private columnLine09Acc As Global.System.Data.DataColumn

        Private columnLine09Tot As Global.System.Data.DataColumn

        Private columnLine09Int As Global.System.Data.DataColumn

        Private columnLine10Acc As Global.System.Data.DataColumn

        Private columnLine10Tot As Global.System.Data.DataColumn

        Private columnLine10Int As Global.System.Data.DataColumn

        Private columnControlNo As Global.System.Data.DataColumn

        Private columnEFiled As Global.System.Data.DataColumn

        Private columnEfiledDate As Global.System.Data.DataColumn

        Private columnAmendedDate As Global.System.Data.DataColumn

        Private columnF4807DDup As Global.System.Data.DataColumn

        Private columnAmended As Global.System.Data.DataColumn

        Private columnCompanyName As Global.System.Data.DataColumn

        Private columnCompanyIDNumber As Global.System.Data.DataColumn

        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn

        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn

        Private columnCompanyPostalCity As Global.System.Data.DataColumn

        Private columnCompanyPostalState As Global.System.Data.DataColumn

        Private columnCompanyPostalZip As Global.System.Data.DataColumn

        Private columnCompanyPhysicalAddress1 As Global.System.Data.DataColumn

        Private columnCompanyPhysicalAddress2 As Global.System.Data.DataColumn

        Private columnCompanyPhysicalCity As Global.System.Data.DataColumn

        Private columnCompanyPhysicalState As Global.System.Data.DataColumn

        Private columnCompanyPhysicalZip As Global.System.Data.DataColumn

        Private columnCompanyPhone As Global.System.Data.DataColumn

        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn

        Private columnCompanyTaxYear As Global.System.Data.DataColumn

        Private columnCompanyBankAcct As Global.System.Data.DataColumn

        Private columnContactPerson As Global.System.Data.DataColumn

        Private columnContactPhone As Global.System.Data.DataColumn

        Private columnContactEmail As Global.System.Data.DataColumn

        Private columnCompanyPIN As Global.System.Data.DataColumn

        Private columnCompanyIndustrialCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblElectronicFiling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F4807DDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807DDup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblElectronicFilingRow
            Get
                Return CType(Me.Rows(index),tblElectronicFilingRow)
            End Get
        End Property

        Public Event tblElectronicFilingRowChanging As tblElectronicFilingRowChangeEventHandler

        Public Event tblElectronicFilingRowChanged As tblElectronicFilingRowChangeEventHandler

        Public Event tblElectronicFilingRowDeleting As tblElectronicFilingRowChangeEventHandler

        Public Event tblElectronicFilingRowDeleted As tblElectronicFilingRowChangeEventHandler
    End Class

    Partial Public Class tblElectronicFilingRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblElectronicFiling = CType(Me.Table,tblElectronicFilingDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.EntityIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.SocialSecurityNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.SocialSecurityNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.TypeOfBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As String
            Get
                If Me.IsCustomerNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CustomerNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CustomerNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CustomerNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Acc() As String
            Get
                If Me.IsLine01AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line01AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line01AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine01AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line01AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line01TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line01TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line01IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line01IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Acc() As String
            Get
                If Me.IsLine02AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line02AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line02AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine02AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line02AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line02TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line02TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine03AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line03AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine04AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line04AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine05AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line05AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine06AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line06AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine07AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line07AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine08AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line08AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine09AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line09AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine10AccNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Line10AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ControlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.AmendedDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyIDNumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyTaxYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyTaxYearColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyBankAcctColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyBankAcctColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ContactPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ContactPersonColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ContactPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ContactPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ContactEmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ContactEmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn)
        End Function
    End Class

    Partial Public Class tblF4807DGridViewRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807DGridView = CType(Me.Table,tblF4807DGridViewDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807DGridView.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'tblF4807DGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807DGridView.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807DGridView.NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807DGridView.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblF4807DGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807DGridView.SocialSecurityNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807DGridView.SocialSecurityNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807DGridView.PayeeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCode' in table 'tblF4807DGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807DGridView.PayeeCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807DGridView.PayeeCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807DGridView.ControlNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlNo' in table 'tblF4807DGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807DGridView.ControlNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807DGridView.ControlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrigAmend() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807DGridView.OrigAmendColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAmend' in table 'tblF4807DGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807DGridView.OrigAmendColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4807DID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807DGridView.F4807DIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807DID' in table 'tblF4807DGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807DGridView.F4807DIDColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class tblF4807DcDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02AccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Acc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F4807DDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807DDup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4807DcRow
            Get
                Return CType(Me.Rows(index),tblF4807DcRow)
            End Get
        End Property

        Public Event tblF4807DcRowChanging As tblF4807DcRowChangeEventHandler

        Public Event tblF4807DcRowChanged As tblF4807DcRowChangeEventHandler

        Public Event tblF4807DcRowDeleting As tblF4807DcRowChangeEventHandler

        Public Event tblF4807DcRowDeleted As tblF4807DcRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807DcDataTable = CType(MyBase.Clone,tblF4807DcDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807DcDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnF4807DIDC = MyBase.Columns("F4807DIDC")
            Me.columnF4807DID = MyBase.Columns("F4807DID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnCustomerNo = MyBase.Columns("CustomerNo")
            Me.columnLine03Acc = MyBase.Columns("Line03Acc")
            Me.columnLine03Tot = MyBase.Columns("Line03Tot")
            Me.columnLine03Int = MyBase.Columns("Line03Int")
            Me.columnLine04Acc = MyBase.Columns("Line04Acc")
            Me.columnLine04Tot = MyBase.Columns("Line04Tot")
            Me.columnLine04Int = MyBase.Columns("Line04Int")
            Me.columnLine05Acc = MyBase.Columns("Line05Acc")
            Me.columnLine05Tot = MyBase.Columns("Line05Tot")
            Me.columnLine05Int = MyBase.Columns("Line05Int")
            Me.columnLine06Acc = MyBase.Columns("Line06Acc")
            Me.columnLine06Tot = MyBase.Columns("Line06Tot")
            Me.columnLine06Int = MyBase.Columns("Line06Int")
            Me.columnLine07Acc = MyBase.Columns("Line07Acc")
            Me.columnLine07Tot = MyBase.Columns("Line07Tot")
            Me.columnLine07Int = MyBase.Columns("Line07Int")
            Me.columnLine08Acc = MyBase.Columns("Line08Acc")
            Me.columnLine08Tot = MyBase.Columns("Line08Tot")
            Me.columnLine08Int = MyBase.Columns("Line08Int")
            Me.columnLine09Acc = MyBase.Columns("Line09Acc")
            Me.columnLine09Tot = MyBase.Columns("Line09Tot")
            Me.columnLine09Int = MyBase.Columns("Line09Int")
            Me.columnLine10Acc = MyBase.Columns("Line10Acc")
            Me.columnLine10Tot = MyBase.Columns("Line10Tot")
            Me.columnLine10Int = MyBase.Columns("Line10Int")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnLine01Acc = MyBase.Columns("Line01Acc")
            Me.columnLine01Tot = MyBase.Columns("Line01Tot")
            Me.columnLine01Int = MyBase.Columns("Line01Int")
            Me.columnLine02Int = MyBase.Columns("Line02Int")
            Me.columnLine02Acc = MyBase.Columns("Line02Acc")
            Me.columnLine02Tot = MyBase.Columns("Line02Tot")
            Me.columnF4807DDup = MyBase.Columns("F4807DDup")
        End Sub
    End Class

    Partial Public Class tblF4807DcRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.SocialSecurityNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.PayeeCodeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.PayeeAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.PayeeAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.PayeeCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.PayeeStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.PayeeZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.CustomerNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine03AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line03AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine04AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line04AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine05AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line05AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine06AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line06AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine07AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line07AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine08AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line08AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine09AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line09AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine10AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.Line10AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Dc.ControlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line01IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line01IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line02IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Int' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line02IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Acc() As String
            Get
                If Me.IsLine02AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Dc.Line02AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line02AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.Line02TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Tot' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.Line02TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4807DDup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Dc.F4807DDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807DDup' in table 'tblF4807Dc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Dc.F4807DDupColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class tblF4807D_NoCorrDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4807D_NoCorrRowDeleted(Me, New tblF4807D_NoCorrRowChangeEvent(CType(e.Row,tblF4807D_NoCorrRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4807D_NoCorrRowDeleting(Me, New tblF4807D_NoCorrRowChangeEvent(CType(e.Row,tblF4807D_NoCorrRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblF4807D_NoCorrRow(ByVal row As tblF4807D_NoCorrRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblF4807D_NoCorrRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.SocialSecurityNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.PayeeAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.PayeeAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.PayeeCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.PayeeStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.PayeeZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.CustomerNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine01AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line01AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine02AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line02AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine03AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line03AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine04AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line04AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine05AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line05AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine06AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line06AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine07AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line07AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line07IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line07IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Acc() As String
            Get
                If Me.IsLine08AccNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line08AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line08AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine08AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line08AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line08TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line08TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line08IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line08IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Acc() As String
            Get
                If Me.IsLine09AccNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line09AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line09AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine09AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line09AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line09TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line09TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line09IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line09IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Acc() As String
            Get
                If Me.IsLine10AccNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line10AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line10AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine10AccNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.Line10AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line10TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Tot' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line10TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Line10IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Int' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Line10IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.ControlNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.ControlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.EFiledColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.EfiledDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblF4807D_NoCorr.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.AmendedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807D_NoCorr.AmendedDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.SelectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Selected' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.SelectedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807D_NoCorr.Expr1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'tblF4807D_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807D_NoCorr.Expr1Column) = value
            End Set
        End Property
    End Class

    Partial Public Class tblSummaryDataTable
        Private columnFormCount As Global.System.Data.DataColumn

        Private columnLine01Tot As Global.System.Data.DataColumn

        Private columnLine01Int As Global.System.Data.DataColumn

        Private columnLine02Tot As Global.System.Data.DataColumn

        Private columnLine02Int As Global.System.Data.DataColumn

        Private columnLine03Tot As Global.System.Data.DataColumn

        Private columnLine03Int As Global.System.Data.DataColumn

        Private columnLine04Tot As Global.System.Data.DataColumn

        Private columnLine04Int As Global.System.Data.DataColumn

        Private columnLine05Tot As Global.System.Data.DataColumn

        Private columnLine05Int As Global.System.Data.DataColumn

        Private columnLine06Tot As Global.System.Data.DataColumn

        Private columnLine06Int As Global.System.Data.DataColumn

        Private columnLine07Tot As Global.System.Data.DataColumn

        Private columnLine07Int As Global.System.Data.DataColumn

        Private columnLine08Tot As Global.System.Data.DataColumn

        Private columnLine08Int As Global.System.Data.DataColumn

        Private columnLine09Tot As Global.System.Data.DataColumn

        Private columnLine09Int As Global.System.Data.DataColumn

        Private columnLine10Tot As Global.System.Data.DataColumn

        Private columnLine10Int As Global.System.Data.DataColumn

        Private columnCompanyName As Global.System.Data.DataColumn

        Private columnCompanyIDNumber As Global.System.Data.DataColumn

        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn

        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn

        Private columnCompanyPostalCity As Global.System.Data.DataColumn

        Private columnCompanyPostalState As Global.System.Data.DataColumn

        Private columnCompanyPostalZip As Global.System.Data.DataColumn

        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn

        Private columnCompanyTaxYear As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormCount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Tot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Int
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSummaryRow
            Get
                Return CType(Me.Rows(index),tblSummaryRow)
            End Get
        End Property

        Public Event tblSummaryRowChanging As tblSummaryRowChangeEventHandler

        Public Event tblSummaryRowChanged As tblSummaryRowChangeEventHandler

        Public Event tblSummaryRowDeleting As tblSummaryRowChangeEventHandler

        Public Event tblSummaryRowDeleted As tblSummaryRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummaryDataTable = CType(MyBase.Clone,tblSummaryDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummaryDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFormCount = MyBase.Columns("FormCount")
            Me.columnLine01Tot = MyBase.Columns("Line01Tot")
            Me.columnLine01Int = MyBase.Columns("Line01Int")
            Me.columnLine02Tot = MyBase.Columns("Line02Tot")
            Me.columnLine02Int = MyBase.Columns("Line02Int")
            Me.columnLine03Tot = MyBase.Columns("Line03Tot")
            Me.columnLine03Int = MyBase.Columns("Line03Int")
            Me.columnLine04Tot = MyBase.Columns("Line04Tot")
            Me.columnLine04Int = MyBase.Columns("Line04Int")
            Me.columnLine05Tot = MyBase.Columns("Line05Tot")
            Me.columnLine05Int = MyBase.Columns("Line05Int")
            Me.columnLine06Tot = MyBase.Columns("Line06Tot")
            Me.columnLine06Int = MyBase.Columns("Line06Int")
            Me.columnLine07Tot = MyBase.Columns("Line07Tot")
            Me.columnLine07Int = MyBase.Columns("Line07Int")
            Me.columnLine08Tot = MyBase.Columns("Line08Tot")
            Me.columnLine08Int = MyBase.Columns("Line08Int")
            Me.columnLine09Tot = MyBase.Columns("Line09Tot")
            Me.columnLine09Int = MyBase.Columns("Line09Int")
            Me.columnLine10Tot = MyBase.Columns("Line10Tot")
            Me.columnLine10Int = MyBase.Columns("Line10Int")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
        End Sub
    End Class

    Partial Public Class tblSummaryRow
        Inherits Global.System.Data.DataRow

        Private tabletblSummary As tblSummaryDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary = CType(Me.Table,tblSummaryDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.FormCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormCount' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.FormCountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line01TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line01TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line01IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line01IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line02TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line02TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line02IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line02IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line03TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line03TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line03IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line03IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line04Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line04TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line04TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line04Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line04IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line04IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line05Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line05TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line05TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line05Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line05IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line05IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line06Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line06TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line06TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line06Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line06IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line06IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line07TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line07TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line07IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line07IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line08TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line08TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line08IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line08IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line09TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line09TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line09IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line09IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line10TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Tot' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line10TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Line10IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Int' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Line10IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyIDNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyIDNumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress1' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalCity' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalState() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalState' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyPostalZip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalZip' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyTaxYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyTaxYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTaxYear' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTaxYearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyTaxYearColumn)
        End Function
    End Class

    Partial Public Class tblRptF4807DDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyPhone = New Global.System.Data.DataColumn("CompanyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhone)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnPayeePhone = New Global.System.Data.DataColumn("PayeePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeePhone)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnTypeOfWithholding = New Global.System.Data.DataColumn("TypeOfWithholding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithholding)
            Me.columnTypeOfEntity = New Global.System.Data.DataColumn("TypeOfEntity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfEntity)
            Me.columnEngaged = New Global.System.Data.DataColumn("Engaged", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngaged)
            Me.columnResidency = New Global.System.Data.DataColumn("Residency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidency)
            Me.columnCitizenship = New Global.System.Data.DataColumn("Citizenship", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenship)
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.columnLine01Acc = New Global.System.Data.DataColumn("Line01Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Acc)
            Me.columnLine01Tot = New Global.System.Data.DataColumn("Line01Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Tot)
            Me.columnLine01Int = New Global.System.Data.DataColumn("Line01Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Int)
            Me.columnLine02Acc = New Global.System.Data.DataColumn("Line02Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Acc)
            Me.columnLine02Tot = New Global.System.Data.DataColumn("Line02Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Tot)
            Me.columnLine02Int = New Global.System.Data.DataColumn("Line02Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Int)
            Me.columnLine03Acc = New Global.System.Data.DataColumn("Line03Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Acc)
            Me.columnLine03Tot = New Global.System.Data.DataColumn("Line03Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Tot)
            Me.columnLine03Int = New Global.System.Data.DataColumn("Line03Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Int)
            Me.columnLine04Acc = New Global.System.Data.DataColumn("Line04Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Acc)
            Me.columnLine04Tot = New Global.System.Data.DataColumn("Line04Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Tot)
            Me.columnLine04Int = New Global.System.Data.DataColumn("Line04Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Int)
            Me.columnLine05Acc = New Global.System.Data.DataColumn("Line05Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Acc)
            Me.columnLine05Tot = New Global.System.Data.DataColumn("Line05Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Tot)
            Me.columnLine05Int = New Global.System.Data.DataColumn("Line05Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Int)
            Me.columnLine06Acc = New Global.System.Data.DataColumn("Line06Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Acc)
            Me.columnLine06Tot = New Global.System.Data.DataColumn("Line06Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Tot)
            Me.columnLine06Int = New Global.System.Data.DataColumn("Line06Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Int)
            Me.columnLine07Acc = New Global.System.Data.DataColumn("Line07Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Acc)
            Me.columnLine07Tot = New Global.System.Data.DataColumn("Line07Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Tot)
            Me.columnLine07Int = New Global.System.Data.DataColumn("Line07Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Int)
            Me.columnLine08Acc = New Global.System.Data.DataColumn("Line08Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Acc)
            Me.columnLine08Tot = New Global.System.Data.DataColumn("Line08Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Tot)
            Me.columnLine08Int = New Global.System.Data.DataColumn("Line08Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Int)
            Me.columnLine09Acc = New Global.System.Data.DataColumn("Line09Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Acc)
            Me.columnLine09Tot = New Global.System.Data.DataColumn("Line09Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Tot)
            Me.columnLine09Int = New Global.System.Data.DataColumn("Line09Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Int)
            Me.columnLine10Acc = New Global.System.Data.DataColumn("Line10Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Acc)
            Me.columnLine10Tot = New Global.System.Data.DataColumn("Line10Tot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Tot)
            Me.columnLine10Int = New Global.System.Data.DataColumn("Line10Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Int)
            Me.columnControlNo = New Global.System.Data.DataColumn("ControlNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNo)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnF4807DDup = New Global.System.Data.DataColumn("F4807DDup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807DDup)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblRptF4807DRow() As tblRptF4807DRow
            Return CType(Me.NewRow,tblRptF4807DRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRptF4807DRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRptF4807DRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRptF4807DRowChanged(Me, New tblRptF4807DRowChangeEvent(CType(e.Row,tblRptF4807DRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRptF4807DRowChanging(Me, New tblRptF4807DRowChangeEvent(CType(e.Row,tblRptF4807DRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRptF4807DRowDeleted(Me, New tblRptF4807DRowChangeEvent(CType(e.Row,tblRptF4807DRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRptF4807DRowDeleting(Me, New tblRptF4807DRowChangeEvent(CType(e.Row,tblRptF4807DRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblRptF4807DRow(ByVal row As tblRptF4807DRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class tblRptF4807DRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRptF4807D = CType(Me.Table,tblRptF4807DDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807D.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblRptF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807D.CompanyNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807D.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblRptF4807D' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807D.CompanyIDNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.PayeeAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.PayeeCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.PayeeStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.PayeeZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNoNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.CustomerNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine01AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line01AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine02AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line02AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine03AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line03AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine04AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line04AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine05AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line05AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine06AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line06AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine07AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line07AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine08AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line08AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine09AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line09AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine10AccNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.Line10AccColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.ControlNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807D.AmendedDateColumn)
        End Function
    End Class

    Partial Public Class tblSortSettingsTempDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettingsTemp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortSettingID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsTempRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsTempRow)
            End Get
        End Property

        Public Event tblSortSettingsTempRowChanging As tblSortSettingsTempRowChangeEventHandler

        Public Event tblSortSettingsTempRowChanged As tblSortSettingsTempRowChangeEventHandler

        Public Event tblSortSettingsTempRowDeleting As tblSortSettingsTempRowChangeEventHandler

        Public Event tblSortSettingsTempRowDeleted As tblSortSettingsTempRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsTempDataTable = CType(MyBase.Clone,tblSortSettingsTempDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsTempDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
    End Class

    Partial Public Class tblSortSettingsTempRow
        Inherits Global.System.Data.DataRow

        Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettingsTemp = CType(Me.Table,tblSortSettingsTempDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortSettingID() As String
            Get
                Return CType(Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TableName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettingsTemp.TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'tblSortSettingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.TableNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettingsTemp.FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName' in table 'tblSortSettingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.FieldNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettingsTemp.SortOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortOrder' in table 'tblSortSettingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.SortOrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettingsTemp.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblSortSettingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class CNtoAssignDTRow
        Inherits Global.System.Data.DataRow

        Private tableCNtoAssignDT As CNtoAssignDTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCNtoAssignDT = CType(Me.Table,CNtoAssignDTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ControlNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableCNtoAssignDT.ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlNumber' in table 'CNtoAssignDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCNtoAssignDT.ControlNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CNRangeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCNtoAssignDT.CNRangeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNRangeID' in table 'CNtoAssignDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCNtoAssignDT.CNRangeIDColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class FormTypesRow
        Inherits Global.System.Data.DataRow

        Private tableFormTypes As FormTypesDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormTypes = CType(Me.Table,FormTypesDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormTypes.FormTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormType' in table 'FormTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormTypes.FormTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormTypes.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'FormTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormTypes.DescriptionColumn) = value
            End Set
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblF4807DRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807DRowChangeEvent)

    Public Class tblF4807DRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4807DRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblF4807DRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblF4807DRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblControlNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblControlNumbersRowChangeEvent)

    Public Class tblControlNumbersRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblControlNumbersRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblControlNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblControlNumbersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblPayeesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayeesRowChangeEvent)

    Public Class tblPayeesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPayeesRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPayeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPayeesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblSortSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsRowChangeEvent)

    Public Class tblSortSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSortSettingsRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSortSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSortSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)

    Public Class tblBasicInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBasicInfoRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblBasicInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblElectronicFilingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblElectronicFilingRowChangeEvent)

    Public Class tblElectronicFilingRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblElectronicFilingRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblElectronicFilingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblElectronicFilingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblF4807DGridViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807DGridViewRowChangeEvent)

    Public Class tblF4807DGridViewRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4807DGridViewRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblF4807DGridViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblF4807DGridViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblF4807DcRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807DcRowChangeEvent)

    Public Class tblF4807DcRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4807DcRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblF4807DcRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblF4807DcRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblF4807D_NoCorrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807D_NoCorrRowChangeEvent)

    Public Class tblF4807D_NoCorrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4807D_NoCorrRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblF4807D_NoCorrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblF4807D_NoCorrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryRowChangeEvent)

    Public Class tblSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSummaryRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblRptF4807DRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRptF4807DRowChangeEvent)

    Public Class tblRptF4807DRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRptF4807DRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblRptF4807DRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblRptF4807DRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblSortSettingsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsTempRowChangeEvent)

    Public Class tblSortSettingsTempRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSortSettingsTempRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSortSettingsTempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSortSettingsTempRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CNtoAssignDTRowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDTRowChangeEvent)

    Public Class CNtoAssignDTRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CNtoAssignDTRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CNtoAssignDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CNtoAssignDTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FormTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As FormTypesRowChangeEvent)

    Public Class FormTypesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FormTypesRow
        Private eventAction As Global.System.Data.DataRowAction
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FormTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FormTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
