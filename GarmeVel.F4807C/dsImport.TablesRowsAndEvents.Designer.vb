Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsImport")>  _
Partial Public Class dsImport
    Inherits Global.System.Data.DataSet

    Private tableF4807CImportLayout As F4807CImportLayoutDataTable

    Private tabletblImportError As tblImportErrorDataTable

    Private tabletblImportLog As tblImportLogDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property F4807CImportLayout() As F4807CImportLayoutDataTable
        Get
            Return Me.tableF4807CImportLayout
        End Get
    End Property

    Public ReadOnly Property tblImportError() As tblImportErrorDataTable
        Get
            Return Me.tabletblImportError
        End Get
    End Property

    Public ReadOnly Property tblImportLog() As tblImportLogDataTable
        Get
            Return Me.tabletblImportLog
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsImport = CType(MyBase.Clone,dsImport)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.tableF4807CImportLayout = CType(MyBase.Tables("F4807CImportLayout"),F4807CImportLayoutDataTable)
        If (Not (Me.tableF4807CImportLayout) Is Nothing) Then
            Me.tableF4807CImportLayout.InitVars
        End If
        Me.tabletblImportError = CType(MyBase.Tables("tblImportError"),tblImportErrorDataTable)
        If (Not (Me.tabletblImportError) Is Nothing) Then
            Me.tabletblImportError.InitVars
        End If
        Me.tabletblImportLog = CType(MyBase.Tables("tblImportLog"),tblImportLogDataTable)
        If (Not (Me.tabletblImportLog) Is Nothing) Then
            Me.tabletblImportLog.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsImport"
        Me.Namespace = "http://tempuri.org/dsImport.xsd"
        Me.EnforceConstraints = true
        Me.tableF4807CImportLayout = New F4807CImportLayoutDataTable()
        MyBase.Tables.Add(Me.tableF4807CImportLayout)
        Me.tabletblImportError = New tblImportErrorDataTable()
        MyBase.Tables.Add(Me.tabletblImportError)
        Me.tabletblImportLog = New tblImportLogDataTable()
        MyBase.Tables.Add(Me.tabletblImportLog)
    End Sub

    Public Delegate Sub F4807CImportLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As F4807CImportLayoutRowChangeEvent)

    Public Delegate Sub tblImportErrorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportErrorRowChangeEvent)

    Public Delegate Sub tblImportLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportLogRowChangeEvent)

    Partial Public Class tblImportErrorDataTable

        Private columnTypeOfWithhldingsFlag As Global.System.Data.DataColumn
        Private columnTypeOfBusinessFlag As Global.System.Data.DataColumn
        Private columnSocialSecurityNoFlag As Global.System.Data.DataColumn
        Private columnPayeeCodeFlag As Global.System.Data.DataColumn
        Private columnNameFlag As Global.System.Data.DataColumn
        Private columnPayeeAddress1Flag As Global.System.Data.DataColumn
        Private columnPayeeAddress2Flag As Global.System.Data.DataColumn
        Private columnPayeeCityFlag As Global.System.Data.DataColumn
        Private columnPayeeStateFlag As Global.System.Data.DataColumn
        Private columnPayeeZipCodeFlag As Global.System.Data.DataColumn
        Private columnBankAccountNumberFlag As Global.System.Data.DataColumn
        Private columnoptFormDistFlag As Global.System.Data.DataColumn
        Private columnoptPlanFlag As Global.System.Data.DataColumn
        Private columnPaid1Flag As Global.System.Data.DataColumn
        Private columnPaid2Flag As Global.System.Data.DataColumn
        Private columnPaid3Flag As Global.System.Data.DataColumn
        Private columnPaid4Flag As Global.System.Data.DataColumn
        Private columnPaid5Flag As Global.System.Data.DataColumn
        Private columnPaid6Flag As Global.System.Data.DataColumn
        Private columnPaid7Flag As Global.System.Data.DataColumn
        Private columnPaid8Flag As Global.System.Data.DataColumn
        Private columnPaid9Flag As Global.System.Data.DataColumn
        Private columnPaid10Flag As Global.System.Data.DataColumn
        Private columnPaid11Flag As Global.System.Data.DataColumn
        Private columnPaid12Flag As Global.System.Data.DataColumn
        Private columnPaid13Flag As Global.System.Data.DataColumn
        Private columnPaid14Flag As Global.System.Data.DataColumn
        Private columnPaid15AFlag As Global.System.Data.DataColumn
        Private columnPaid15BFlag As Global.System.Data.DataColumn
        Private columnPaid15CFlag As Global.System.Data.DataColumn
        Private columnPaid15DFlag As Global.System.Data.DataColumn
        Private columnPaid15EFlag As Global.System.Data.DataColumn
        Private columnDistributionCodeFlag As Global.System.Data.DataColumn
        Private columnLineNumber As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnAmountsFlag As Global.System.Data.DataColumn
        Private columnDuplicateFlag As Global.System.Data.DataColumn
        Private columnAmendedDateFlag As Global.System.Data.DataColumn
        Private columnB1 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblImportError"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property TypeOfWithhldingsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithhldingsFlag
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusinessFlag
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNoFlag
            End Get
        End Property

        Public ReadOnly Property PayeeCodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCodeFlag
            End Get
        End Property

        Public ReadOnly Property NameFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameFlag
            End Get
        End Property

        Public ReadOnly Property PayeeAddress1FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1Flag
            End Get
        End Property

        Public ReadOnly Property PayeeAddress2FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2Flag
            End Get
        End Property

        Public ReadOnly Property PayeeCityFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCityFlag
            End Get
        End Property

        Public ReadOnly Property PayeeStateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeStateFlag
            End Get
        End Property

        Public ReadOnly Property PayeeZipCodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZipCodeFlag
            End Get
        End Property

        Public ReadOnly Property BankAccountNumberFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccountNumberFlag
            End Get
        End Property

        Public ReadOnly Property optFormDistFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFormDistFlag
            End Get
        End Property

        Public ReadOnly Property optPlanFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptPlanFlag
            End Get
        End Property

        Public ReadOnly Property Paid1FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1Flag
            End Get
        End Property

        Public ReadOnly Property Paid2FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2Flag
            End Get
        End Property

        Public ReadOnly Property Paid3FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3Flag
            End Get
        End Property

        Public ReadOnly Property Paid4FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4Flag
            End Get
        End Property

        Public ReadOnly Property Paid5FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5Flag
            End Get
        End Property

        Public ReadOnly Property Paid6FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6Flag
            End Get
        End Property

        Public ReadOnly Property Paid7FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7Flag
            End Get
        End Property

        Public ReadOnly Property Paid8FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8Flag
            End Get
        End Property

        Public ReadOnly Property Paid9FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9Flag
            End Get
        End Property

        Public ReadOnly Property Paid10FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10Flag
            End Get
        End Property

        Public ReadOnly Property Paid11FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11Flag
            End Get
        End Property

        Public ReadOnly Property Paid12FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12Flag
            End Get
        End Property

        Public ReadOnly Property Paid13FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13Flag
            End Get
        End Property

        Public ReadOnly Property Paid14FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14Flag
            End Get
        End Property

        Public ReadOnly Property Paid15AFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15AFlag
            End Get
        End Property

        Public ReadOnly Property Paid15BFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15BFlag
            End Get
        End Property

        Public ReadOnly Property Paid15CFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15CFlag
            End Get
        End Property

        Public ReadOnly Property Paid15DFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15DFlag
            End Get
        End Property

        Public ReadOnly Property Paid15EFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15EFlag
            End Get
        End Property

        Public ReadOnly Property DistributionCodeFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCodeFlag
            End Get
        End Property

        Public ReadOnly Property LineNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineNumber
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property AmountsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountsFlag
            End Get
        End Property

        Public ReadOnly Property DuplicateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuplicateFlag
            End Get
        End Property

        Public ReadOnly Property AmendedDateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDateFlag
            End Get
        End Property

        Public ReadOnly Property B1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblImportErrorRow
            Get
                Return CType(Me.Rows(index),tblImportErrorRow)
            End Get
        End Property

        Public Event tblImportErrorRowChanging As tblImportErrorRowChangeEventHandler
        Public Event tblImportErrorRowChanged As tblImportErrorRowChangeEventHandler
        Public Event tblImportErrorRowDeleting As tblImportErrorRowChangeEventHandler
        Public Event tblImportErrorRowDeleted As tblImportErrorRowChangeEventHandler

        Public Overloads Sub AddtblImportErrorRow(ByVal row As tblImportErrorRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportErrorDataTable = CType(MyBase.Clone,tblImportErrorDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportErrorDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTypeOfWithhldingsFlag = MyBase.Columns("TypeOfWithhldingsFlag")
            Me.columnTypeOfBusinessFlag = MyBase.Columns("TypeOfBusinessFlag")
            Me.columnSocialSecurityNoFlag = MyBase.Columns("SocialSecurityNoFlag")
            Me.columnPayeeCodeFlag = MyBase.Columns("PayeeCodeFlag")
            Me.columnNameFlag = MyBase.Columns("NameFlag")
            Me.columnPayeeAddress1Flag = MyBase.Columns("PayeeAddress1Flag")
            Me.columnPayeeAddress2Flag = MyBase.Columns("PayeeAddress2Flag")
            Me.columnPayeeCityFlag = MyBase.Columns("PayeeCityFlag")
            Me.columnPayeeStateFlag = MyBase.Columns("PayeeStateFlag")
            Me.columnPayeeZipCodeFlag = MyBase.Columns("PayeeZipCodeFlag")
            Me.columnBankAccountNumberFlag = MyBase.Columns("BankAccountNumberFlag")
            Me.columnoptFormDistFlag = MyBase.Columns("optFormDistFlag")
            Me.columnoptPlanFlag = MyBase.Columns("optPlanFlag")
            Me.columnPaid1Flag = MyBase.Columns("Paid1Flag")
            Me.columnPaid2Flag = MyBase.Columns("Paid2Flag")
            Me.columnPaid3Flag = MyBase.Columns("Paid3Flag")
            Me.columnPaid4Flag = MyBase.Columns("Paid4Flag")
            Me.columnPaid5Flag = MyBase.Columns("Paid5Flag")
            Me.columnPaid6Flag = MyBase.Columns("Paid6Flag")
            Me.columnPaid7Flag = MyBase.Columns("Paid7Flag")
            Me.columnPaid8Flag = MyBase.Columns("Paid8Flag")
            Me.columnPaid9Flag = MyBase.Columns("Paid9Flag")
            Me.columnPaid10Flag = MyBase.Columns("Paid10Flag")
            Me.columnPaid11Flag = MyBase.Columns("Paid11Flag")
            Me.columnPaid12Flag = MyBase.Columns("Paid12Flag")
            Me.columnPaid13Flag = MyBase.Columns("Paid13Flag")
            Me.columnPaid14Flag = MyBase.Columns("Paid14Flag")
            Me.columnPaid15AFlag = MyBase.Columns("Paid15AFlag")
            Me.columnPaid15BFlag = MyBase.Columns("Paid15BFlag")
            Me.columnPaid15CFlag = MyBase.Columns("Paid15CFlag")
            Me.columnPaid15DFlag = MyBase.Columns("Paid15DFlag")
            Me.columnPaid15EFlag = MyBase.Columns("Paid15EFlag")
            Me.columnDistributionCodeFlag = MyBase.Columns("DistributionCodeFlag")
            Me.columnLineNumber = MyBase.Columns("LineNumber")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnAmountsFlag = MyBase.Columns("AmountsFlag")
            Me.columnDuplicateFlag = MyBase.Columns("DuplicateFlag")
            Me.columnAmendedDateFlag = MyBase.Columns("AmendedDateFlag")
            Me.columnB1 = MyBase.Columns("B1")
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblImportLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportLogRow)

        Private columnImportID As Global.System.Data.DataColumn
        Private columnImportType As Global.System.Data.DataColumn
        Private columnImportCount As Global.System.Data.DataColumn
        Private columnImportDateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblImportLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

        Public ReadOnly Property ImportTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportType
            End Get
        End Property

        Public ReadOnly Property ImportCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportCount
            End Get
        End Property

        Public ReadOnly Property ImportDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportDateTime
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblImportLogRow
            Get
                Return CType(Me.Rows(index),tblImportLogRow)
            End Get
        End Property

        Public Event tblImportLogRowChanging As tblImportLogRowChangeEventHandler
        Public Event tblImportLogRowChanged As tblImportLogRowChangeEventHandler
        Public Event tblImportLogRowDeleting As tblImportLogRowChangeEventHandler
        Public Event tblImportLogRowDeleted As tblImportLogRowChangeEventHandler

        Public Overloads Sub AddtblImportLogRow(ByVal row As tblImportLogRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByImportID(ByVal ImportID As Integer) As tblImportLogRow
            Return CType(Me.Rows.Find(New Object() {ImportID}),tblImportLogRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportLogDataTable = CType(MyBase.Clone,tblImportLogDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportLogDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnImportType = MyBase.Columns("ImportType")
            Me.columnImportCount = MyBase.Columns("ImportCount")
            Me.columnImportDateTime = MyBase.Columns("ImportDateTime")
        End Sub

        Private Sub InitClass()
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnImportType = New Global.System.Data.DataColumn("ImportType", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportType)
            Me.columnImportCount = New Global.System.Data.DataColumn("ImportCount", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportCount)
            Me.columnImportDateTime = New Global.System.Data.DataColumn("ImportDateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnImportID}, true))
            Me.columnImportID.AutoIncrement = true
            Me.columnImportID.AutoIncrementSeed = -1
            Me.columnImportID.AutoIncrementStep = -1
            Me.columnImportID.AllowDBNull = false
            Me.columnImportID.Unique = true
        End Sub

        Public Function NewtblImportLogRow() As tblImportLogRow
            Return CType(Me.NewRow,tblImportLogRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportLogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportLogRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblImportLogRowChanged(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblImportLogRowChanging(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblImportLogRowDeleted(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblImportLogRowDeleting(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub

        Public Sub RemovetblImportLogRow(ByVal row As tblImportLogRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblImportLogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblImportLogRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblImportLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblImportLogRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class F4807CImportLayoutRow
        Inherits Global.System.Data.DataRow

        Private tableF4807CImportLayout As F4807CImportLayoutDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableF4807CImportLayout = CType(Me.Table,F4807CImportLayoutDataTable)
        End Sub

        Public Property TypeOfWithhlding() As String
            Get
                If Me.IsTypeOfWithhldingNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.TypeOfWithhldingColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.TypeOfWithhldingColumn) = value
            End Set
        End Property

        Public Property TypeOfBusiness() As String
            Get
                If Me.IsTypeOfBusinessNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.TypeOfBusinessColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.TypeOfBusinessColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.PayeeCodeColumn) = value
            End Set
        End Property

        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.NameColumn) = value
            End Set
        End Property

        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.PayeeAddress1Column) = value
            End Set
        End Property

        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.PayeeAddress2Column) = value
            End Set
        End Property

        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.PayeeCityColumn) = value
            End Set
        End Property

        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.PayeeStateColumn) = value
            End Set
        End Property

        Public Property PayeeZipCode() As String
            Get
                If Me.IsPayeeZipCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.PayeeZipCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.PayeeZipCodeColumn) = value
            End Set
        End Property

        Public Property BankAccountNumber() As String
            Get
                If Me.IsBankAccountNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.BankAccountNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.BankAccountNumberColumn) = value
            End Set
        End Property

        Public Property TypeOfFormDist() As String
            Get
                If Me.IsTypeOfFormDistNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.TypeOfFormDistColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.TypeOfFormDistColumn) = value
            End Set
        End Property

        Public Property TypeOfPlan() As String
            Get
                If Me.IsTypeOfPlanNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.TypeOfPlanColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.TypeOfPlanColumn) = value
            End Set
        End Property

        Public Property Paid1() As String
            Get
                If Me.IsPaid1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid1Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid1Column) = value
            End Set
        End Property

        Public Property Paid2() As String
            Get
                If Me.IsPaid2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid2Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid2Column) = value
            End Set
        End Property

        Public Property Paid3() As String
            Get
                If Me.IsPaid3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid3Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid3Column) = value
            End Set
        End Property

        Public Property Paid4() As String
            Get
                If Me.IsPaid4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid4Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As String
            Get
                If Me.IsPaid5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid5Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As String
            Get
                If Me.IsPaid6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid6Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As String
            Get
                If Me.IsPaid7Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid7Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As String
            Get
                If Me.IsPaid8Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid8Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid8Column) = value
            End Set
        End Property

        Public Property Paid9() As String
            Get
                If Me.IsPaid9Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid9Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid9Column) = value
            End Set
        End Property

        Public Property Paid10() As String
            Get
                If Me.IsPaid10Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid10Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid10Column) = value
            End Set
        End Property

        Public Property Paid11() As String
            Get
                If Me.IsPaid11Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid11Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid11Column) = value
            End Set
        End Property

        Public Property Paid12() As String
            Get
                If Me.IsPaid12Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid12Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid12Column) = value
            End Set
        End Property

        Public Property Paid13() As String
            Get
                If Me.IsPaid13Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid13Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid13Column) = value
            End Set
        End Property

        Public Property Paid14() As String
            Get
                If Me.IsPaid14Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid14Column),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid14Column) = value
            End Set
        End Property

        Public Property Paid15A() As String
            Get
                If Me.IsPaid15ANull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid15AColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid15AColumn) = value
            End Set
        End Property

        Public Property Paid15B() As String
            Get
                If Me.IsPaid15BNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid15BColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid15BColumn) = value
            End Set
        End Property

        Public Property Paid15C() As String
            Get
                If Me.IsPaid15CNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid15CColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid15CColumn) = value
            End Set
        End Property

        Public Property Paid15D() As String
            Get
                If Me.IsPaid15DNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.Paid15DColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.Paid15DColumn) = value
            End Set
        End Property

        Public Property DistributionCode() As String
            Get
                If Me.IsDistributionCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableF4807CImportLayout.DistributionCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableF4807CImportLayout.DistributionCodeColumn) = value
            End Set
        End Property

        Public Function IsTypeOfWithhldingNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.TypeOfWithhldingColumn)
        End Function

        Public Sub SetTypeOfWithhldingNull()
            Me(Me.tableF4807CImportLayout.TypeOfWithhldingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.TypeOfBusinessColumn)
        End Function

        Public Sub SetTypeOfBusinessNull()
            Me(Me.tableF4807CImportLayout.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tableF4807CImportLayout.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.PayeeCodeColumn)
        End Function

        Public Sub SetPayeeCodeNull()
            Me(Me.tableF4807CImportLayout.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tableF4807CImportLayout.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.PayeeAddress1Column)
        End Function

        Public Sub SetPayeeAddress1Null()
            Me(Me.tableF4807CImportLayout.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.PayeeAddress2Column)
        End Function

        Public Sub SetPayeeAddress2Null()
            Me(Me.tableF4807CImportLayout.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.PayeeCityColumn)
        End Function

        Public Sub SetPayeeCityNull()
            Me(Me.tableF4807CImportLayout.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.PayeeStateColumn)
        End Function

        Public Sub SetPayeeStateNull()
            Me(Me.tableF4807CImportLayout.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.PayeeZipCodeColumn)
        End Function

        Public Sub SetPayeeZipCodeNull()
            Me(Me.tableF4807CImportLayout.PayeeZipCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.BankAccountNumberColumn)
        End Function

        Public Sub SetBankAccountNumberNull()
            Me(Me.tableF4807CImportLayout.BankAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfFormDistNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.TypeOfFormDistColumn)
        End Function

        Public Sub SetTypeOfFormDistNull()
            Me(Me.tableF4807CImportLayout.TypeOfFormDistColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfPlanNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.TypeOfPlanColumn)
        End Function

        Public Sub SetTypeOfPlanNull()
            Me(Me.tableF4807CImportLayout.TypeOfPlanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid1Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid1Column)
        End Function

        Public Sub SetPaid1Null()
            Me(Me.tableF4807CImportLayout.Paid1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid2Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid2Column)
        End Function

        Public Sub SetPaid2Null()
            Me(Me.tableF4807CImportLayout.Paid2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid3Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid3Column)
        End Function

        Public Sub SetPaid3Null()
            Me(Me.tableF4807CImportLayout.Paid3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tableF4807CImportLayout.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tableF4807CImportLayout.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tableF4807CImportLayout.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tableF4807CImportLayout.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tableF4807CImportLayout.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid9Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid9Column)
        End Function

        Public Sub SetPaid9Null()
            Me(Me.tableF4807CImportLayout.Paid9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid10Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid10Column)
        End Function

        Public Sub SetPaid10Null()
            Me(Me.tableF4807CImportLayout.Paid10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tableF4807CImportLayout.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid12Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid12Column)
        End Function

        Public Sub SetPaid12Null()
            Me(Me.tableF4807CImportLayout.Paid12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid13Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid13Column)
        End Function

        Public Sub SetPaid13Null()
            Me(Me.tableF4807CImportLayout.Paid13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid14Null() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid14Column)
        End Function

        Public Sub SetPaid14Null()
            Me(Me.tableF4807CImportLayout.Paid14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ANull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid15AColumn)
        End Function

        Public Sub SetPaid15ANull()
            Me(Me.tableF4807CImportLayout.Paid15AColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15BNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid15BColumn)
        End Function

        Public Sub SetPaid15BNull()
            Me(Me.tableF4807CImportLayout.Paid15BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15CNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid15CColumn)
        End Function

        Public Sub SetPaid15CNull()
            Me(Me.tableF4807CImportLayout.Paid15CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15DNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.Paid15DColumn)
        End Function

        Public Sub SetPaid15DNull()
            Me(Me.tableF4807CImportLayout.Paid15DColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tableF4807CImportLayout.DistributionCodeColumn)
        End Function

        Public Sub SetDistributionCodeNull()
            Me(Me.tableF4807CImportLayout.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class F4807CImportLayoutRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As F4807CImportLayoutRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As F4807CImportLayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As F4807CImportLayoutRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblImportErrorRow

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property AmountsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.AmountsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.AmountsFlagColumn) = value
            End Set
        End Property

        Public Property DuplicateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.DuplicateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DuplicateFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.DuplicateFlagColumn) = value
            End Set
        End Property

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

        Public Property B1() As String
            Get
                If Me.IsB1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblImportError.B1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblImportError.B1Column) = value
            End Set
        End Property

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.SocialSecurityNoColumn)
        End Function

        Public Function IsB1Null() As Boolean
            Return Me.IsNull(Me.tabletblImportError.B1Column)
        End Function

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblImportErrorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblImportErrorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblImportErrorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblImportErrorRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
