Option Strict Off
Option Explicit On

'''<summary>
'''The typed DataSet of the 480.7D imports and of the validation's error report.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class dsImport
    Inherits Global.System.Data.DataSet

    Private tableF4807DImportLayout As F4807DImportLayoutDataTable

    Private tabletblImportError As tblImportErrorDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsImport"
        Me.tableF4807DImportLayout = New F4807DImportLayoutDataTable()
        MyBase.Tables.Add(Me.tableF4807DImportLayout)
        Me.tabletblImportError = New tblImportErrorDataTable()
        MyBase.Tables.Add(Me.tabletblImportError)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property F4807DImportLayout() As F4807DImportLayoutDataTable
        Get
            Return Me.tableF4807DImportLayout
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tblImportError() As tblImportErrorDataTable
        Get
            Return Me.tabletblImportError
        End Get
    End Property

    '''<summary>The 480.7D import layout: the Excel sheet's headers and the text file's schema.ini columns.</summary>
    <Global.System.Serializable()>  _
    Partial Public Class F4807DImportLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of F4807DImportLayoutRow)

        Private columnTypeOfWithholding As Global.System.Data.DataColumn
        Private columnTBusiness As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZipCode As Global.System.Data.DataColumn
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "F4807DImportLayout"
            Me.BeginInit
            Me.columnTypeOfWithholding = New Global.System.Data.DataColumn("TypeOfWithholding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithholding)
            Me.columnTBusiness = New Global.System.Data.DataColumn("TBusiness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBusiness)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZipCode = New Global.System.Data.DataColumn("PayeeZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZipCode)
            Me.columnCustomerNo = New Global.System.Data.DataColumn("CustomerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerNo)
            Me.columnLine01Acc = New Global.System.Data.DataColumn("Line01Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Acc)
            Me.columnLine01Tot = New Global.System.Data.DataColumn("Line01Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Tot)
            Me.columnLine01Int = New Global.System.Data.DataColumn("Line01Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Int)
            Me.columnLine02Acc = New Global.System.Data.DataColumn("Line02Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Acc)
            Me.columnLine02Tot = New Global.System.Data.DataColumn("Line02Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Tot)
            Me.columnLine02Int = New Global.System.Data.DataColumn("Line02Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Int)
            Me.columnLine03Acc = New Global.System.Data.DataColumn("Line03Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Acc)
            Me.columnLine03Tot = New Global.System.Data.DataColumn("Line03Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Tot)
            Me.columnLine03Int = New Global.System.Data.DataColumn("Line03Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Int)
            Me.columnLine04Acc = New Global.System.Data.DataColumn("Line04Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Acc)
            Me.columnLine04Tot = New Global.System.Data.DataColumn("Line04Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Tot)
            Me.columnLine04Int = New Global.System.Data.DataColumn("Line04Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Int)
            Me.columnLine05Acc = New Global.System.Data.DataColumn("Line05Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Acc)
            Me.columnLine05Tot = New Global.System.Data.DataColumn("Line05Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Tot)
            Me.columnLine05Int = New Global.System.Data.DataColumn("Line05Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Int)
            Me.columnLine06Acc = New Global.System.Data.DataColumn("Line06Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Acc)
            Me.columnLine06Tot = New Global.System.Data.DataColumn("Line06Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Tot)
            Me.columnLine06Int = New Global.System.Data.DataColumn("Line06Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Int)
            Me.columnLine07Acc = New Global.System.Data.DataColumn("Line07Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Acc)
            Me.columnLine07Tot = New Global.System.Data.DataColumn("Line07Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Tot)
            Me.columnLine07Int = New Global.System.Data.DataColumn("Line07Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Int)
            Me.columnLine08Acc = New Global.System.Data.DataColumn("Line08Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Acc)
            Me.columnLine08Tot = New Global.System.Data.DataColumn("Line08Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Tot)
            Me.columnLine08Int = New Global.System.Data.DataColumn("Line08Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Int)
            Me.columnLine09Acc = New Global.System.Data.DataColumn("Line09Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Acc)
            Me.columnLine09Tot = New Global.System.Data.DataColumn("Line09Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Tot)
            Me.columnLine09Int = New Global.System.Data.DataColumn("Line09Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Int)
            Me.columnLine10Acc = New Global.System.Data.DataColumn("Line10Acc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Acc)
            Me.columnLine10Tot = New Global.System.Data.DataColumn("Line10Tot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Tot)
            Me.columnLine10Int = New Global.System.Data.DataColumn("Line10Int", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Int)
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeOfWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithholding
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBusiness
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public ReadOnly Property PayeeZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZipCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As F4807DImportLayoutRow
            Get
                Return CType(Me.Rows(index),F4807DImportLayoutRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewF4807DImportLayoutRow() As F4807DImportLayoutRow
            Return CType(Me.NewRow,F4807DImportLayoutRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F4807DImportLayoutDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New F4807DImportLayoutRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(F4807DImportLayoutRow)
        End Function
    End Class

    Partial Public Class F4807DImportLayoutRow
        Inherits Global.System.Data.DataRow

        Private tableF4807DImportLayout As F4807DImportLayoutDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF4807DImportLayout = CType(Me.Table,F4807DImportLayoutDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeOfWithholding() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.TypeOfWithholdingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithholding' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.TypeOfWithholdingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBusiness() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.TBusinessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBusiness' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.TBusinessColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.SocialSecurityNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.PayeeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCode' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.PayeeCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.PayeeAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress1' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.PayeeAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.PayeeAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress2' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.PayeeAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.PayeeCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCity' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.PayeeCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeState() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.PayeeStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeState' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.PayeeStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.PayeeZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeZipCode' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.PayeeZipCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.CustomerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerNo' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.CustomerNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line01AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line01AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line01TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line01TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line01IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line01IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line02AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line02AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line02TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line02TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line02IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line02IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line03AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line03AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line03TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line03TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line03IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line03IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line04Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line04AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line04AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line04Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line04TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line04TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line04Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line04IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line04IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line05Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line05AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line05AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line05Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line05TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line05TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line05Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line05IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line05IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line06Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line06AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line06AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line06Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line06TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line06TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line06Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line06IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line06IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line07AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line07AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line07TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line07TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line07IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line07IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line08AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line08AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line08TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line08TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line08IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line08IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line09AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line09AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line09TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line09TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line09IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line09IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Acc() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line10AccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Acc' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line10AccColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line10TotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Tot' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line10TotColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableF4807DImportLayout.Line10IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Int' in table 'F4807DImportLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableF4807DImportLayout.Line10IntColumn) = value
            End Set
        End Property

    End Class

    '''<summary>One row per payee that fails a check, with a flag per failing field.</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)

        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnSocialSecurityNoFlag As Global.System.Data.DataColumn
        Private columnNameFlag As Global.System.Data.DataColumn
        Private columnPayeeAddress1Flag As Global.System.Data.DataColumn
        Private columnPayeeCityFlag As Global.System.Data.DataColumn
        Private columnPayeeStateFlag As Global.System.Data.DataColumn
        Private columnPayeeZipCodeFlag As Global.System.Data.DataColumn
        Private columnInterestFlag As Global.System.Data.DataColumn
        Private columnTotalAmtFlag As Global.System.Data.DataColumn
        Private columnLine01Flag As Global.System.Data.DataColumn
        Private columnLine02Flag As Global.System.Data.DataColumn
        Private columnLine03Flag As Global.System.Data.DataColumn
        Private columnLine04Flag As Global.System.Data.DataColumn
        Private columnLine05Flag As Global.System.Data.DataColumn
        Private columnLine06Flag As Global.System.Data.DataColumn
        Private columnLine07Flag As Global.System.Data.DataColumn
        Private columnLine08Flag As Global.System.Data.DataColumn
        Private columnLine09Flag As Global.System.Data.DataColumn
        Private columnLine10Flag As Global.System.Data.DataColumn
        Private columnAmendedDateFlag As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblImportError"
            Me.BeginInit
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnSocialSecurityNoFlag = New Global.System.Data.DataColumn("SocialSecurityNoFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNoFlag)
            Me.columnSocialSecurityNoFlag.DefaultValue = CType(false,Boolean)
            Me.columnNameFlag = New Global.System.Data.DataColumn("NameFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameFlag)
            Me.columnNameFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeAddress1Flag = New Global.System.Data.DataColumn("PayeeAddress1Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1Flag)
            Me.columnPayeeAddress1Flag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeCityFlag = New Global.System.Data.DataColumn("PayeeCityFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCityFlag)
            Me.columnPayeeCityFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeStateFlag = New Global.System.Data.DataColumn("PayeeStateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeStateFlag)
            Me.columnPayeeStateFlag.DefaultValue = CType(false,Boolean)
            Me.columnPayeeZipCodeFlag = New Global.System.Data.DataColumn("PayeeZipCodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZipCodeFlag)
            Me.columnPayeeZipCodeFlag.DefaultValue = CType(false,Boolean)
            Me.columnInterestFlag = New Global.System.Data.DataColumn("InterestFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestFlag)
            Me.columnInterestFlag.DefaultValue = CType(false,Boolean)
            Me.columnTotalAmtFlag = New Global.System.Data.DataColumn("TotalAmtFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmtFlag)
            Me.columnTotalAmtFlag.DefaultValue = CType(false,Boolean)
            Me.columnLine01Flag = New Global.System.Data.DataColumn("Line01Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine01Flag)
            Me.columnLine01Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine02Flag = New Global.System.Data.DataColumn("Line02Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine02Flag)
            Me.columnLine02Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine03Flag = New Global.System.Data.DataColumn("Line03Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine03Flag)
            Me.columnLine03Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine04Flag = New Global.System.Data.DataColumn("Line04Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine04Flag)
            Me.columnLine04Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine05Flag = New Global.System.Data.DataColumn("Line05Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine05Flag)
            Me.columnLine05Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine06Flag = New Global.System.Data.DataColumn("Line06Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine06Flag)
            Me.columnLine06Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine07Flag = New Global.System.Data.DataColumn("Line07Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine07Flag)
            Me.columnLine07Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine08Flag = New Global.System.Data.DataColumn("Line08Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine08Flag)
            Me.columnLine08Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine09Flag = New Global.System.Data.DataColumn("Line09Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine09Flag)
            Me.columnLine09Flag.DefaultValue = CType(false,Boolean)
            Me.columnLine10Flag = New Global.System.Data.DataColumn("Line10Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine10Flag)
            Me.columnLine10Flag.DefaultValue = CType(false,Boolean)
            Me.columnAmendedDateFlag = New Global.System.Data.DataColumn("AmendedDateFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDateFlag)
            Me.columnAmendedDateFlag.DefaultValue = CType(false,Boolean)
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SocialSecurityNoFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNoFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeAddress1FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeCityFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCityFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeStateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeStateFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayeeZipCodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZipCodeFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InterestFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterestFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalAmtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmtFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line01FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line02FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line03FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line04FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line05FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line06FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line07FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line08FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line09FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line10FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Flag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmendedDateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDateFlag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblImportErrorRow
            Get
                Return CType(Me.Rows(index),tblImportErrorRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblImportErrorRow() As tblImportErrorRow
            Return CType(Me.NewRow,tblImportErrorRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportErrorDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportErrorRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportErrorRow)
        End Function
    End Class

    Partial Public Class tblImportErrorRow
        Inherits Global.System.Data.DataRow

        Private tabletblImportError As tblImportErrorDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportError = CType(Me.Table,tblImportErrorDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurityNoFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.NameFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.NameFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeAddress1Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeAddress1FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress1Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeAddress1FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeCityFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeCityFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCityFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeCityFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeStateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeStateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeStateFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeStateFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayeeZipCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeZipCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeZipCodeFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeZipCodeFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterestFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.InterestFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterestFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.InterestFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmtFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TotalAmtFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmtFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TotalAmtFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line01Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line01FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line01Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line01FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line02Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line02FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line02FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line03Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line03FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line03FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line04Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line04FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line04FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line05Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line05FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line05FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line06Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line06FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line06FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line07Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line07FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line07FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line08Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line08FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line08FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line09Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line09FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line09FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line10Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.Line10FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.Line10FlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmendedDateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.AmendedDateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmendedDateFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.AmendedDateFlagColumn) = value
            End Set
        End Property

    End Class

End Class
