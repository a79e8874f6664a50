Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClientData")>  _
Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet

    Private tabletblF4807C As tblF4807CDataTable

    Private tabletblF4807Cc As tblF4807CcDataTable

    Private tabletblF4807CGridView As tblF4807CGridViewDataTable

    Private tabletblPayees As tblPayeesDataTable

    Private tabletblPayeesAccts As tblPayeesAcctsDataTable

    Private tabletblRptF4807C As tblRptF4807CDataTable

    Private tabletblElectronicFiling As tblElectronicFilingDataTable

    Private tabletblF4807C_NoCorr As tblF4807C_NoCorrDataTable

    Private tabletblSummary As tblSummaryDataTable

    Private tabletblControlNumbers As tblControlNumbersDataTable

    Private tableCNtoAssignDT As CNtoAssignDTDataTable

    Private tabletblSortSettings As tblSortSettingsDataTable

    Private tabletblBasicInfo As tblBasicInfoDataTable

    Private tableFormTypes As FormTypesDataTable

    Private tabletblTypeOfBusiness As tblTypeOfBusinessDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblF4807C() As tblF4807CDataTable
        Get
            Return Me.tabletblF4807C
        End Get
    End Property

    Public ReadOnly Property tblF4807Cc() As tblF4807CcDataTable
        Get
            Return Me.tabletblF4807Cc
        End Get
    End Property

    Public ReadOnly Property tblF4807CGridView() As tblF4807CGridViewDataTable
        Get
            Return Me.tabletblF4807CGridView
        End Get
    End Property

    Public ReadOnly Property tblPayees() As tblPayeesDataTable
        Get
            Return Me.tabletblPayees
        End Get
    End Property

    Public ReadOnly Property tblPayeesAccts() As tblPayeesAcctsDataTable
        Get
            Return Me.tabletblPayeesAccts
        End Get
    End Property

    Public ReadOnly Property tblRptF4807C() As tblRptF4807CDataTable
        Get
            Return Me.tabletblRptF4807C
        End Get
    End Property

    Public ReadOnly Property tblElectronicFiling() As tblElectronicFilingDataTable
        Get
            Return Me.tabletblElectronicFiling
        End Get
    End Property

    Public ReadOnly Property tblF4807C_NoCorr() As tblF4807C_NoCorrDataTable
        Get
            Return Me.tabletblF4807C_NoCorr
        End Get
    End Property

    Public ReadOnly Property tblSummary() As tblSummaryDataTable
        Get
            Return Me.tabletblSummary
        End Get
    End Property

    Public ReadOnly Property tblControlNumbers() As tblControlNumbersDataTable
        Get
            Return Me.tabletblControlNumbers
        End Get
    End Property

    Public ReadOnly Property CNtoAssignDT() As CNtoAssignDTDataTable
        Get
            Return Me.tableCNtoAssignDT
        End Get
    End Property

    Public ReadOnly Property tblSortSettings() As tblSortSettingsDataTable
        Get
            Return Me.tabletblSortSettings
        End Get
    End Property

    Public ReadOnly Property tblBasicInfo() As tblBasicInfoDataTable
        Get
            Return Me.tabletblBasicInfo
        End Get
    End Property

    Public ReadOnly Property FormTypes() As FormTypesDataTable
        Get
            Return Me.tableFormTypes
        End Get
    End Property

    Public ReadOnly Property tblTypeOfBusiness() As tblTypeOfBusinessDataTable
        Get
            Return Me.tabletblTypeOfBusiness
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClientData = CType(MyBase.Clone,dsClientData)
        cln.InitVars
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.tabletblF4807C = CType(MyBase.Tables("tblF4807C"),tblF4807CDataTable)
        If (Not (Me.tabletblF4807C) Is Nothing) Then
            Me.tabletblF4807C.InitVars
        End If
        Me.tabletblF4807Cc = CType(MyBase.Tables("tblF4807Cc"),tblF4807CcDataTable)
        If (Not (Me.tabletblF4807Cc) Is Nothing) Then
            Me.tabletblF4807Cc.InitVars
        End If
        Me.tabletblF4807CGridView = CType(MyBase.Tables("tblF4807CGridView"),tblF4807CGridViewDataTable)
        If (Not (Me.tabletblF4807CGridView) Is Nothing) Then
            Me.tabletblF4807CGridView.InitVars
        End If
        Me.tabletblPayees = CType(MyBase.Tables("tblPayees"),tblPayeesDataTable)
        If (Not (Me.tabletblPayees) Is Nothing) Then
            Me.tabletblPayees.InitVars
        End If
        Me.tabletblPayeesAccts = CType(MyBase.Tables("tblPayeesAccts"),tblPayeesAcctsDataTable)
        If (Not (Me.tabletblPayeesAccts) Is Nothing) Then
            Me.tabletblPayeesAccts.InitVars
        End If
        Me.tabletblRptF4807C = CType(MyBase.Tables("tblRptF4807C"),tblRptF4807CDataTable)
        If (Not (Me.tabletblRptF4807C) Is Nothing) Then
            Me.tabletblRptF4807C.InitVars
        End If
        Me.tabletblElectronicFiling = CType(MyBase.Tables("tblElectronicFiling"),tblElectronicFilingDataTable)
        If (Not (Me.tabletblElectronicFiling) Is Nothing) Then
            Me.tabletblElectronicFiling.InitVars
        End If
        Me.tabletblF4807C_NoCorr = CType(MyBase.Tables("tblF4807C_NoCorr"),tblF4807C_NoCorrDataTable)
        If (Not (Me.tabletblF4807C_NoCorr) Is Nothing) Then
            Me.tabletblF4807C_NoCorr.InitVars
        End If
        Me.tabletblSummary = CType(MyBase.Tables("tblSummary"),tblSummaryDataTable)
        If (Not (Me.tabletblSummary) Is Nothing) Then
            Me.tabletblSummary.InitVars
        End If
        Me.tabletblControlNumbers = CType(MyBase.Tables("tblControlNumbers"),tblControlNumbersDataTable)
        If (Not (Me.tabletblControlNumbers) Is Nothing) Then
            Me.tabletblControlNumbers.InitVars
        End If
        Me.tableCNtoAssignDT = CType(MyBase.Tables("CNtoAssignDT"),CNtoAssignDTDataTable)
        If (Not (Me.tableCNtoAssignDT) Is Nothing) Then
            Me.tableCNtoAssignDT.InitVars
        End If
        Me.tabletblSortSettings = CType(MyBase.Tables("tblSortSettings"),tblSortSettingsDataTable)
        If (Not (Me.tabletblSortSettings) Is Nothing) Then
            Me.tabletblSortSettings.InitVars
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (Not (Me.tabletblBasicInfo) Is Nothing) Then
            Me.tabletblBasicInfo.InitVars
        End If
        Me.tableFormTypes = CType(MyBase.Tables("FormTypes"),FormTypesDataTable)
        If (Not (Me.tableFormTypes) Is Nothing) Then
            Me.tableFormTypes.InitVars
        End If
        Me.tabletblTypeOfBusiness = CType(MyBase.Tables("tblTypeOfBusiness"),tblTypeOfBusinessDataTable)
        If (Not (Me.tabletblTypeOfBusiness) Is Nothing) Then
            Me.tabletblTypeOfBusiness.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.Namespace = "http://tempuri.org/dsClientData.xsd"
        Me.EnforceConstraints = false
        Me.tabletblF4807C = New tblF4807CDataTable()
        MyBase.Tables.Add(Me.tabletblF4807C)
        Me.tabletblF4807Cc = New tblF4807CcDataTable()
        MyBase.Tables.Add(Me.tabletblF4807Cc)
        Me.tabletblF4807CGridView = New tblF4807CGridViewDataTable()
        MyBase.Tables.Add(Me.tabletblF4807CGridView)
        Me.tabletblPayees = New tblPayeesDataTable()
        MyBase.Tables.Add(Me.tabletblPayees)
        Me.tabletblPayeesAccts = New tblPayeesAcctsDataTable()
        MyBase.Tables.Add(Me.tabletblPayeesAccts)
        Me.tabletblRptF4807C = New tblRptF4807CDataTable()
        MyBase.Tables.Add(Me.tabletblRptF4807C)
        Me.tabletblElectronicFiling = New tblElectronicFilingDataTable()
        MyBase.Tables.Add(Me.tabletblElectronicFiling)
        Me.tabletblF4807C_NoCorr = New tblF4807C_NoCorrDataTable()
        MyBase.Tables.Add(Me.tabletblF4807C_NoCorr)
        Me.tabletblSummary = New tblSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblSummary)
        Me.tabletblControlNumbers = New tblControlNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblControlNumbers)
        Me.tableCNtoAssignDT = New CNtoAssignDTDataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT)
        Me.tabletblSortSettings = New tblSortSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettings)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tableFormTypes = New FormTypesDataTable()
        MyBase.Tables.Add(Me.tableFormTypes)
        Me.tabletblTypeOfBusiness = New tblTypeOfBusinessDataTable()
        MyBase.Tables.Add(Me.tabletblTypeOfBusiness)
    End Sub

    Public Delegate Sub tblF4807CRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807CRowChangeEvent)

    Public Delegate Sub tblF4807CcRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807CcRowChangeEvent)

    Public Delegate Sub tblF4807CGridViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807CGridViewRowChangeEvent)

    Public Delegate Sub tblPayeesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayeesRowChangeEvent)

    Public Delegate Sub tblPayeesAcctsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayeesAcctsRowChangeEvent)

    Public Delegate Sub tblRptF4807CRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRptF4807CRowChangeEvent)

    Public Delegate Sub tblElectronicFilingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblElectronicFilingRowChangeEvent)

    Public Delegate Sub tblF4807C_NoCorrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4807C_NoCorrRowChangeEvent)

    Public Delegate Sub tblSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryRowChangeEvent)

    Public Delegate Sub tblControlNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblControlNumbersRowChangeEvent)

    Public Delegate Sub CNtoAssignDTRowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDTRowChangeEvent)

    Public Delegate Sub tblSortSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsRowChangeEvent)

    Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)

    Public Delegate Sub FormTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As FormTypesRowChangeEvent)

    Public Delegate Sub tblTypeOfBusinessRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTypeOfBusinessRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblF4807CDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807CRow)

        Private columnF4807CID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnPayeeID As Global.System.Data.DataColumn
        Private columnF4807CDup As Global.System.Data.DataColumn
        Private columnF4807CAmended As Global.System.Data.DataColumn
        Private columnoptFormDist As Global.System.Data.DataColumn
        Private columnoptPlan As Global.System.Data.DataColumn
        Private columnPaid1 As Global.System.Data.DataColumn
        Private columnPaid2 As Global.System.Data.DataColumn
        Private columnPaid3 As Global.System.Data.DataColumn
        Private columnPaid4 As Global.System.Data.DataColumn
        Private columnPaid5 As Global.System.Data.DataColumn
        Private columnPaid6 As Global.System.Data.DataColumn
        Private columnPaid7 As Global.System.Data.DataColumn
        Private columnPaid8 As Global.System.Data.DataColumn
        Private columnPaid9 As Global.System.Data.DataColumn
        Private columnPaid10 As Global.System.Data.DataColumn
        Private columnPaid11 As Global.System.Data.DataColumn
        Private columnPaid12 As Global.System.Data.DataColumn
        Private columnPaid13 As Global.System.Data.DataColumn
        Private columnPaid14 As Global.System.Data.DataColumn
        Private columnPaid15A As Global.System.Data.DataColumn
        Private columnPaid15B As Global.System.Data.DataColumn
        Private columnPaid15C As Global.System.Data.DataColumn
        Private columnPaid15D As Global.System.Data.DataColumn
        Private columnPaid15E As Global.System.Data.DataColumn
        Private columnDistributionCode As Global.System.Data.DataColumn
        Private columnAccountID As Global.System.Data.DataColumn
        Private columnControlNo As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnPaid16 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4807C"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property F4807CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CID
            End Get
        End Property

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property F4807CDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CDup
            End Get
        End Property

        Public ReadOnly Property F4807CAmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CAmended
            End Get
        End Property

        Public ReadOnly Property optFormDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFormDist
            End Get
        End Property

        Public ReadOnly Property optPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptPlan
            End Get
        End Property

        Public ReadOnly Property Paid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1
            End Get
        End Property

        Public ReadOnly Property Paid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2
            End Get
        End Property

        Public ReadOnly Property Paid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3
            End Get
        End Property

        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property

        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property

        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property

        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property

        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property

        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
            End Get
        End Property

        Public ReadOnly Property Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10
            End Get
        End Property

        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property

        Public ReadOnly Property Paid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12
            End Get
        End Property

        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
            End Get
        End Property

        Public ReadOnly Property Paid14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14
            End Get
        End Property

        Public ReadOnly Property Paid15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15A
            End Get
        End Property

        Public ReadOnly Property Paid15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15B
            End Get
        End Property

        Public ReadOnly Property Paid15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15C
            End Get
        End Property

        Public ReadOnly Property Paid15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15D
            End Get
        End Property

        Public ReadOnly Property Paid15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15E
            End Get
        End Property

        Public ReadOnly Property DistributionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCode
            End Get
        End Property

        Public ReadOnly Property AccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountID
            End Get
        End Property

        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        Public ReadOnly Property Paid16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid16
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4807CRow
            Get
                Return CType(Me.Rows(index),tblF4807CRow)
            End Get
        End Property

        Public Event tblF4807CRowChanging As tblF4807CRowChangeEventHandler
        Public Event tblF4807CRowChanged As tblF4807CRowChangeEventHandler
        Public Event tblF4807CRowDeleting As tblF4807CRowChangeEventHandler
        Public Event tblF4807CRowDeleted As tblF4807CRowChangeEventHandler

        Public Overloads Sub AddtblF4807CRow(ByVal row As tblF4807CRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByF4807CID(ByVal F4807CID As Integer) As tblF4807CRow
            Return CType(Me.Rows.Find(New Object() {F4807CID}),tblF4807CRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807CDataTable = CType(MyBase.Clone,tblF4807CDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807CDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnF4807CID = MyBase.Columns("F4807CID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnF4807CDup = MyBase.Columns("F4807CDup")
            Me.columnF4807CAmended = MyBase.Columns("F4807CAmended")
            Me.columnoptFormDist = MyBase.Columns("optFormDist")
            Me.columnoptPlan = MyBase.Columns("optPlan")
            Me.columnPaid1 = MyBase.Columns("Paid1")
            Me.columnPaid2 = MyBase.Columns("Paid2")
            Me.columnPaid3 = MyBase.Columns("Paid3")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid12 = MyBase.Columns("Paid12")
            Me.columnPaid13 = MyBase.Columns("Paid13")
            Me.columnPaid14 = MyBase.Columns("Paid14")
            Me.columnPaid15A = MyBase.Columns("Paid15A")
            Me.columnPaid15B = MyBase.Columns("Paid15B")
            Me.columnPaid15C = MyBase.Columns("Paid15C")
            Me.columnPaid15D = MyBase.Columns("Paid15D")
            Me.columnPaid15E = MyBase.Columns("Paid15E")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
            Me.columnAccountID = MyBase.Columns("AccountID")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnPaid16 = MyBase.Columns("Paid16")
        End Sub

        Private Sub InitClass()
            Me.columnF4807CID = New Global.System.Data.DataColumn("F4807CID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnF4807CDup = New Global.System.Data.DataColumn("F4807CDup", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CDup)
            Me.columnF4807CDup.DefaultValue = CType(False,Boolean)
            Me.columnF4807CAmended = New Global.System.Data.DataColumn("F4807CAmended", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CAmended)
            Me.columnF4807CAmended.DefaultValue = CType(False,Boolean)
            Me.columnoptFormDist = New Global.System.Data.DataColumn("optFormDist", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFormDist)
            Me.columnoptPlan = New Global.System.Data.DataColumn("optPlan", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPlan)
            Me.columnPaid1 = New Global.System.Data.DataColumn("Paid1", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1)
            Me.columnPaid1.DefaultValue = CType(0D,Decimal)
            Me.columnPaid2 = New Global.System.Data.DataColumn("Paid2", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2)
            Me.columnPaid2.DefaultValue = CType(0D,Decimal)
            Me.columnPaid3 = New Global.System.Data.DataColumn("Paid3", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3)
            Me.columnPaid3.DefaultValue = CType(0D,Decimal)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid4.DefaultValue = CType(0D,Decimal)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid5.DefaultValue = CType(0D,Decimal)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid6.DefaultValue = CType(0D,Decimal)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid7.DefaultValue = CType(0D,Decimal)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid8.DefaultValue = CType(0D,Decimal)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid9.DefaultValue = CType(0D,Decimal)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid10.DefaultValue = CType(0D,Decimal)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid11.DefaultValue = CType(0D,Decimal)
            Me.columnPaid12 = New Global.System.Data.DataColumn("Paid12", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12)
            Me.columnPaid12.DefaultValue = CType(0D,Decimal)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
            Me.columnPaid13.DefaultValue = CType(0D,Decimal)
            Me.columnPaid14 = New Global.System.Data.DataColumn("Paid14", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14)
            Me.columnPaid14.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15A = New Global.System.Data.DataColumn("Paid15A", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15A)
            Me.columnPaid15A.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15B = New Global.System.Data.DataColumn("Paid15B", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15B)
            Me.columnPaid15B.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15C = New Global.System.Data.DataColumn("Paid15C", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15C)
            Me.columnPaid15C.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15D = New Global.System.Data.DataColumn("Paid15D", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15D)
            Me.columnPaid15D.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15E = New Global.System.Data.DataColumn("Paid15E", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15E)
            Me.columnPaid15E.DefaultValue = CType(0D,Decimal)
            Me.columnDistributionCode = New Global.System.Data.DataColumn("DistributionCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCode)
            Me.columnAccountID = New Global.System.Data.DataColumn("AccountID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountID)
            Me.columnControlNo = New Global.System.Data.DataColumn("ControlNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNo)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEFiled.DefaultValue = CType(False,Boolean)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnPaid16 = New Global.System.Data.DataColumn("Paid16", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid16)
            Me.columnPaid16.DefaultValue = CType(0D,Decimal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnF4807CID}, true))
            Me.columnF4807CID.DefaultValue = CType(0,Integer)
            Me.columnF4807CID.AllowDBNull = false
        End Sub

        Public Function NewtblF4807CRow() As tblF4807CRow
            Return CType(Me.NewRow,tblF4807CRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807CRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807CRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4807CRowChanged(Me, New tblF4807CRowChangeEvent(CType(e.Row,tblF4807CRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4807CRowChanging(Me, New tblF4807CRowChangeEvent(CType(e.Row,tblF4807CRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4807CRowDeleted(Me, New tblF4807CRowChangeEvent(CType(e.Row,tblF4807CRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4807CRowDeleting(Me, New tblF4807CRowChangeEvent(CType(e.Row,tblF4807CRow), e.Action))
        End Sub

        Public Sub RemovetblF4807CRow(ByVal row As tblF4807CRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4807CRow
        Inherits Global.System.Data.DataRow

        Private tabletblF4807C As tblF4807CDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807C = CType(Me.Table,tblF4807CDataTable)
        End Sub

        Public Property F4807CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.F4807CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CID' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.F4807CIDColumn) = value
            End Set
        End Property

        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.EntityIDColumn) = value
            End Set
        End Property

        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.PayeeIDColumn) = value
            End Set
        End Property

        Public Property F4807CDup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.F4807CDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CDup' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.F4807CDupColumn) = value
            End Set
        End Property

        Public Property F4807CAmended() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.F4807CAmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CAmended' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.F4807CAmendedColumn) = value
            End Set
        End Property

        Public Property optFormDist() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.optFormDistColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFormDist' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.optFormDistColumn) = value
            End Set
        End Property

        Public Property optPlan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.optPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPlan' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.optPlanColumn) = value
            End Set
        End Property

        Public Property Paid1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid1' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid1Column) = value
            End Set
        End Property

        Public Property Paid2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid2' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid2Column) = value
            End Set
        End Property

        Public Property Paid3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid3' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid3Column) = value
            End Set
        End Property

        Public Property Paid4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid8Column) = value
            End Set
        End Property

        Public Property Paid9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid9Column) = value
            End Set
        End Property

        Public Property Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid10Column) = value
            End Set
        End Property

        Public Property Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid11Column) = value
            End Set
        End Property

        Public Property Paid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid12' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid12Column) = value
            End Set
        End Property

        Public Property Paid13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid13Column) = value
            End Set
        End Property

        Public Property Paid14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid14' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid14Column) = value
            End Set
        End Property

        Public Property Paid15A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid15AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15A' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid15AColumn) = value
            End Set
        End Property

        Public Property Paid15B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid15BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15B' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid15BColumn) = value
            End Set
        End Property

        Public Property Paid15C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid15CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15C' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid15CColumn) = value
            End Set
        End Property

        Public Property Paid15D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid15DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15D' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid15DColumn) = value
            End Set
        End Property

        Public Property Paid15E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid15EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15E' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid15EColumn) = value
            End Set
        End Property

        Public Property DistributionCode() As String
            Get
                If Me.IsDistributionCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C.DistributionCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C.DistributionCodeColumn) = value
            End Set
        End Property

        Public Property AccountID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.AccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountID' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.AccountIDColumn) = value
            End Set
        End Property

        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C.ControlNoColumn) = value
            End Set
        End Property

        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.EFiledColumn) = value
            End Set
        End Property

        Public Property EfiledDate() As DateTime
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.EfiledDateColumn),DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.EfiledDateColumn) = value
            End Set
        End Property

        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C.AmendedDateColumn) = value
            End Set
        End Property

        Public Property Paid16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C.Paid16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid16' in table 'tblF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C.Paid16Column) = value
            End Set
        End Property

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.EntityIDColumn)
        End Function

        Public Sub SetEntityIDNull()
            Me(Me.tabletblF4807C.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.PayeeIDColumn)
        End Function

        Public Sub SetPayeeIDNull()
            Me(Me.tabletblF4807C.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CDupNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.F4807CDupColumn)
        End Function

        Public Sub SetF4807CDupNull()
            Me(Me.tabletblF4807C.F4807CDupColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.F4807CAmendedColumn)
        End Function

        Public Sub SetF4807CAmendedNull()
            Me(Me.tabletblF4807C.F4807CAmendedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptFormDistNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.optFormDistColumn)
        End Function

        Public Sub SetoptFormDistNull()
            Me(Me.tabletblF4807C.optFormDistColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptPlanNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.optPlanColumn)
        End Function

        Public Sub SetoptPlanNull()
            Me(Me.tabletblF4807C.optPlanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid1Column)
        End Function

        Public Sub SetPaid1Null()
            Me(Me.tabletblF4807C.Paid1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid2Column)
        End Function

        Public Sub SetPaid2Null()
            Me(Me.tabletblF4807C.Paid2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid3Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid3Column)
        End Function

        Public Sub SetPaid3Null()
            Me(Me.tabletblF4807C.Paid3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tabletblF4807C.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tabletblF4807C.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tabletblF4807C.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tabletblF4807C.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tabletblF4807C.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid9Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid9Column)
        End Function

        Public Sub SetPaid9Null()
            Me(Me.tabletblF4807C.Paid9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid10Column)
        End Function

        Public Sub SetPaid10Null()
            Me(Me.tabletblF4807C.Paid10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tabletblF4807C.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid12Column)
        End Function

        Public Sub SetPaid12Null()
            Me(Me.tabletblF4807C.Paid12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid13Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid13Column)
        End Function

        Public Sub SetPaid13Null()
            Me(Me.tabletblF4807C.Paid13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid14Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid14Column)
        End Function

        Public Sub SetPaid14Null()
            Me(Me.tabletblF4807C.Paid14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid15AColumn)
        End Function

        Public Sub SetPaid15ANull()
            Me(Me.tabletblF4807C.Paid15AColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid15BColumn)
        End Function

        Public Sub SetPaid15BNull()
            Me(Me.tabletblF4807C.Paid15BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid15CColumn)
        End Function

        Public Sub SetPaid15CNull()
            Me(Me.tabletblF4807C.Paid15CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid15DColumn)
        End Function

        Public Sub SetPaid15DNull()
            Me(Me.tabletblF4807C.Paid15DColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ENull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid15EColumn)
        End Function

        Public Sub SetPaid15ENull()
            Me(Me.tabletblF4807C.Paid15EColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.DistributionCodeColumn)
        End Function

        Public Sub SetDistributionCodeNull()
            Me(Me.tabletblF4807C.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAccountIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.AccountIDColumn)
        End Function

        Public Sub SetAccountIDNull()
            Me(Me.tabletblF4807C.AccountIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.ControlNoColumn)
        End Function

        Public Sub SetControlNoNull()
            Me(Me.tabletblF4807C.ControlNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.EFiledColumn)
        End Function

        Public Sub SetEFiledNull()
            Me(Me.tabletblF4807C.EFiledColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEfiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.EfiledDateColumn)
        End Function

        Public Sub SetEfiledDateNull()
            Me(Me.tabletblF4807C.EfiledDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.AmendedDateColumn)
        End Function

        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4807C.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid16Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C.Paid16Column)
        End Function

        Public Sub SetPaid16Null()
            Me(Me.tabletblF4807C.Paid16Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblF4807CRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblF4807CRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF4807CRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF4807CRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblF4807CcDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807CcRow)

        Private columnF4807CcID As Global.System.Data.DataColumn
        Private columnF4807CID As Global.System.Data.DataColumn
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
        Private columnBankAcctNumber As Global.System.Data.DataColumn
        Private columnoptFormDist As Global.System.Data.DataColumn
        Private columnoptPlan As Global.System.Data.DataColumn
        Private columnDistributionCode As Global.System.Data.DataColumn
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnPaid1 As Global.System.Data.DataColumn
        Private columnPaid2 As Global.System.Data.DataColumn
        Private columnPaid3 As Global.System.Data.DataColumn
        Private columnPaid4 As Global.System.Data.DataColumn
        Private columnPaid5 As Global.System.Data.DataColumn
        Private columnPaid6 As Global.System.Data.DataColumn
        Private columnPaid7 As Global.System.Data.DataColumn
        Private columnPaid8 As Global.System.Data.DataColumn
        Private columnPaid9 As Global.System.Data.DataColumn
        Private columnPaid10 As Global.System.Data.DataColumn
        Private columnPaid11 As Global.System.Data.DataColumn
        Private columnPaid12 As Global.System.Data.DataColumn
        Private columnPaid13 As Global.System.Data.DataColumn
        Private columnPaid14 As Global.System.Data.DataColumn
        Private columnPaid15A As Global.System.Data.DataColumn
        Private columnPaid15B As Global.System.Data.DataColumn
        Private columnPaid15C As Global.System.Data.DataColumn
        Private columnPaid15D As Global.System.Data.DataColumn
        Private columnPaid15E As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEFiledDate As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4807Cc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property F4807CcIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CcID
            End Get
        End Property

        Public ReadOnly Property F4807CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CID
            End Get
        End Property

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property

        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property

        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property

        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property

        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property

        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        Public ReadOnly Property BankAcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAcctNumber
            End Get
        End Property

        Public ReadOnly Property optFormDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFormDist
            End Get
        End Property

        Public ReadOnly Property optPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptPlan
            End Get
        End Property

        Public ReadOnly Property DistributionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCode
            End Get
        End Property

        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property

        Public ReadOnly Property Paid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1
            End Get
        End Property

        Public ReadOnly Property Paid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2
            End Get
        End Property

        Public ReadOnly Property Paid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3
            End Get
        End Property

        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property

        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property

        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property

        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property

        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property

        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
            End Get
        End Property

        Public ReadOnly Property Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10
            End Get
        End Property

        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property

        Public ReadOnly Property Paid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12
            End Get
        End Property

        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
            End Get
        End Property

        Public ReadOnly Property Paid14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14
            End Get
        End Property

        Public ReadOnly Property Paid15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15A
            End Get
        End Property

        Public ReadOnly Property Paid15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15B
            End Get
        End Property

        Public ReadOnly Property Paid15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15C
            End Get
        End Property

        Public ReadOnly Property Paid15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15D
            End Get
        End Property

        Public ReadOnly Property Paid15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15E
            End Get
        End Property

        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        Public ReadOnly Property EFiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiledDate
            End Get
        End Property

        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4807CcRow
            Get
                Return CType(Me.Rows(index),tblF4807CcRow)
            End Get
        End Property

        Public Event tblF4807CcRowChanging As tblF4807CcRowChangeEventHandler
        Public Event tblF4807CcRowChanged As tblF4807CcRowChangeEventHandler
        Public Event tblF4807CcRowDeleting As tblF4807CcRowChangeEventHandler
        Public Event tblF4807CcRowDeleted As tblF4807CcRowChangeEventHandler

        Public Overloads Sub AddtblF4807CcRow(ByVal row As tblF4807CcRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByF4807CcID(ByVal F4807CcID As Integer) As tblF4807CcRow
            Return CType(Me.Rows.Find(New Object() {F4807CcID}),tblF4807CcRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807CcDataTable = CType(MyBase.Clone,tblF4807CcDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807CcDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnF4807CcID = MyBase.Columns("F4807CcID")
            Me.columnF4807CID = MyBase.Columns("F4807CID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnBankAcctNumber = MyBase.Columns("BankAcctNumber")
            Me.columnoptFormDist = MyBase.Columns("optFormDist")
            Me.columnoptPlan = MyBase.Columns("optPlan")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnPaid1 = MyBase.Columns("Paid1")
            Me.columnPaid2 = MyBase.Columns("Paid2")
            Me.columnPaid3 = MyBase.Columns("Paid3")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid12 = MyBase.Columns("Paid12")
            Me.columnPaid13 = MyBase.Columns("Paid13")
            Me.columnPaid14 = MyBase.Columns("Paid14")
            Me.columnPaid15A = MyBase.Columns("Paid15A")
            Me.columnPaid15B = MyBase.Columns("Paid15B")
            Me.columnPaid15C = MyBase.Columns("Paid15C")
            Me.columnPaid15D = MyBase.Columns("Paid15D")
            Me.columnPaid15E = MyBase.Columns("Paid15E")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEFiledDate = MyBase.Columns("EFiledDate")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
        End Sub

        Private Sub InitClass()
            Me.columnF4807CcID = New Global.System.Data.DataColumn("F4807CcID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CcID)
            Me.columnF4807CID = New Global.System.Data.DataColumn("F4807CID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnBankAcctNumber = New Global.System.Data.DataColumn("BankAcctNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcctNumber)
            Me.columnoptFormDist = New Global.System.Data.DataColumn("optFormDist", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFormDist)
            Me.columnoptPlan = New Global.System.Data.DataColumn("optPlan", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPlan)
            Me.columnDistributionCode = New Global.System.Data.DataColumn("DistributionCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCode)
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnPaid1 = New Global.System.Data.DataColumn("Paid1", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1)
            Me.columnPaid1.DefaultValue = CType(0D,Decimal)
            Me.columnPaid2 = New Global.System.Data.DataColumn("Paid2", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2)
            Me.columnPaid2.DefaultValue = CType(0D,Decimal)
            Me.columnPaid3 = New Global.System.Data.DataColumn("Paid3", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3)
            Me.columnPaid3.DefaultValue = CType(0D,Decimal)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid4.DefaultValue = CType(0D,Decimal)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid5.DefaultValue = CType(0D,Decimal)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid6.DefaultValue = CType(0D,Decimal)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid7.DefaultValue = CType(0D,Decimal)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid8.DefaultValue = CType(0D,Decimal)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid9.DefaultValue = CType(0D,Decimal)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid10.DefaultValue = CType(0D,Decimal)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid11.DefaultValue = CType(0D,Decimal)
            Me.columnPaid12 = New Global.System.Data.DataColumn("Paid12", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12)
            Me.columnPaid12.DefaultValue = CType(0D,Decimal)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
            Me.columnPaid13.DefaultValue = CType(0D,Decimal)
            Me.columnPaid14 = New Global.System.Data.DataColumn("Paid14", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14)
            Me.columnPaid14.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15A = New Global.System.Data.DataColumn("Paid15A", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15A)
            Me.columnPaid15A.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15B = New Global.System.Data.DataColumn("Paid15B", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15B)
            Me.columnPaid15B.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15C = New Global.System.Data.DataColumn("Paid15C", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15C)
            Me.columnPaid15C.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15D = New Global.System.Data.DataColumn("Paid15D", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15D)
            Me.columnPaid15D.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15E = New Global.System.Data.DataColumn("Paid15E", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15E)
            Me.columnPaid15E.DefaultValue = CType(0D,Decimal)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEFiled.DefaultValue = CType(False,Boolean)
            Me.columnEFiledDate = New Global.System.Data.DataColumn("EFiledDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiledDate)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnF4807CcID}, true))
            Me.columnF4807CcID.AutoIncrement = true
            Me.columnF4807CcID.AutoIncrementSeed = -1
            Me.columnF4807CcID.AutoIncrementStep = -1
            Me.columnF4807CcID.AllowDBNull = false
            Me.columnF4807CcID.Unique = true
        End Sub

        Public Function NewtblF4807CcRow() As tblF4807CcRow
            Return CType(Me.NewRow,tblF4807CcRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807CcRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807CcRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4807CcRowChanged(Me, New tblF4807CcRowChangeEvent(CType(e.Row,tblF4807CcRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4807CcRowChanging(Me, New tblF4807CcRowChangeEvent(CType(e.Row,tblF4807CcRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4807CcRowDeleted(Me, New tblF4807CcRowChangeEvent(CType(e.Row,tblF4807CcRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4807CcRowDeleting(Me, New tblF4807CcRowChangeEvent(CType(e.Row,tblF4807CcRow), e.Action))
        End Sub

        Public Sub RemovetblF4807CcRow(ByVal row As tblF4807CcRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4807CcRow
        Inherits Global.System.Data.DataRow

        Private tabletblF4807Cc As tblF4807CcDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807Cc = CType(Me.Table,tblF4807CcDataTable)
        End Sub

        Public Property F4807CcID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.F4807CcIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CcID' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.F4807CcIDColumn) = value
            End Set
        End Property

        Public Property F4807CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.F4807CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CID' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.F4807CIDColumn) = value
            End Set
        End Property

        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeIDColumn) = value
            End Set
        End Property

        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.NameColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeCodeColumn) = value
            End Set
        End Property

        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeAddress1Column) = value
            End Set
        End Property

        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeAddress2Column) = value
            End Set
        End Property

        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeCityColumn) = value
            End Set
        End Property

        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeStateColumn) = value
            End Set
        End Property

        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.PayeeZipColumn) = value
            End Set
        End Property

        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.TypeOfBusinessColumn) = value
            End Set
        End Property

        Public Property BankAcctNumber() As String
            Get
                If Me.IsBankAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.BankAcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.BankAcctNumberColumn) = value
            End Set
        End Property

        Public Property optFormDist() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.optFormDistColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFormDist' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.optFormDistColumn) = value
            End Set
        End Property

        Public Property optPlan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.optPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPlan' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.optPlanColumn) = value
            End Set
        End Property

        Public Property DistributionCode() As String
            Get
                If Me.IsDistributionCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.DistributionCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.DistributionCodeColumn) = value
            End Set
        End Property

        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.ControlNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.ControlNumberColumn) = value
            End Set
        End Property

        Public Property Paid1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid1' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid1Column) = value
            End Set
        End Property

        Public Property Paid2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid2' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid2Column) = value
            End Set
        End Property

        Public Property Paid3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid3' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid3Column) = value
            End Set
        End Property

        Public Property Paid4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid8Column) = value
            End Set
        End Property

        Public Property Paid9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid9Column) = value
            End Set
        End Property

        Public Property Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid10Column) = value
            End Set
        End Property

        Public Property Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid11Column) = value
            End Set
        End Property

        Public Property Paid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid12' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid12Column) = value
            End Set
        End Property

        Public Property Paid13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid13Column) = value
            End Set
        End Property

        Public Property Paid14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid14' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid14Column) = value
            End Set
        End Property

        Public Property Paid15A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid15AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15A' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid15AColumn) = value
            End Set
        End Property

        Public Property Paid15B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid15BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15B' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid15BColumn) = value
            End Set
        End Property

        Public Property Paid15C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid15CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15C' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid15CColumn) = value
            End Set
        End Property

        Public Property Paid15D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid15DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15D' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid15DColumn) = value
            End Set
        End Property

        Public Property Paid15E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.Paid15EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15E' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.Paid15EColumn) = value
            End Set
        End Property

        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.EFiledColumn) = value
            End Set
        End Property

        Public Property EFiledDate() As DateTime
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807Cc.EFiledDateColumn),DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiledDate' in table 'tblF4807Cc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807Cc.EFiledDateColumn) = value
            End Set
        End Property

        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807Cc.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807Cc.AmendedDateColumn) = value
            End Set
        End Property

        Public Function IsF4807CIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.F4807CIDColumn)
        End Function

        Public Sub SetF4807CIDNull()
            Me(Me.tabletblF4807Cc.F4807CIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeIDColumn)
        End Function

        Public Sub SetPayeeIDNull()
            Me(Me.tabletblF4807Cc.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblF4807Cc.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblF4807Cc.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeCodeColumn)
        End Function

        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblF4807Cc.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeAddress1Column)
        End Function

        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblF4807Cc.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeAddress2Column)
        End Function

        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblF4807Cc.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeCityColumn)
        End Function

        Public Sub SetPayeeCityNull()
            Me(Me.tabletblF4807Cc.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeStateColumn)
        End Function

        Public Sub SetPayeeStateNull()
            Me(Me.tabletblF4807Cc.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.PayeeZipColumn)
        End Function

        Public Sub SetPayeeZipNull()
            Me(Me.tabletblF4807Cc.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.TypeOfBusinessColumn)
        End Function

        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblF4807Cc.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBankAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.BankAcctNumberColumn)
        End Function

        Public Sub SetBankAcctNumberNull()
            Me(Me.tabletblF4807Cc.BankAcctNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptFormDistNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.optFormDistColumn)
        End Function

        Public Sub SetoptFormDistNull()
            Me(Me.tabletblF4807Cc.optFormDistColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptPlanNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.optPlanColumn)
        End Function

        Public Sub SetoptPlanNull()
            Me(Me.tabletblF4807Cc.optPlanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.DistributionCodeColumn)
        End Function

        Public Sub SetDistributionCodeNull()
            Me(Me.tabletblF4807Cc.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.ControlNumberColumn)
        End Function

        Public Sub SetControlNumberNull()
            Me(Me.tabletblF4807Cc.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid1Column)
        End Function

        Public Sub SetPaid1Null()
            Me(Me.tabletblF4807Cc.Paid1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid2Column)
        End Function

        Public Sub SetPaid2Null()
            Me(Me.tabletblF4807Cc.Paid2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid3Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid3Column)
        End Function

        Public Sub SetPaid3Null()
            Me(Me.tabletblF4807Cc.Paid3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tabletblF4807Cc.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tabletblF4807Cc.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tabletblF4807Cc.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tabletblF4807Cc.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tabletblF4807Cc.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid9Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid9Column)
        End Function

        Public Sub SetPaid9Null()
            Me(Me.tabletblF4807Cc.Paid9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid10Column)
        End Function

        Public Sub SetPaid10Null()
            Me(Me.tabletblF4807Cc.Paid10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tabletblF4807Cc.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid12Column)
        End Function

        Public Sub SetPaid12Null()
            Me(Me.tabletblF4807Cc.Paid12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid13Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid13Column)
        End Function

        Public Sub SetPaid13Null()
            Me(Me.tabletblF4807Cc.Paid13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid14Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid14Column)
        End Function

        Public Sub SetPaid14Null()
            Me(Me.tabletblF4807Cc.Paid14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid15AColumn)
        End Function

        Public Sub SetPaid15ANull()
            Me(Me.tabletblF4807Cc.Paid15AColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid15BColumn)
        End Function

        Public Sub SetPaid15BNull()
            Me(Me.tabletblF4807Cc.Paid15BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid15CColumn)
        End Function

        Public Sub SetPaid15CNull()
            Me(Me.tabletblF4807Cc.Paid15CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid15DColumn)
        End Function

        Public Sub SetPaid15DNull()
            Me(Me.tabletblF4807Cc.Paid15DColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ENull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.Paid15EColumn)
        End Function

        Public Sub SetPaid15ENull()
            Me(Me.tabletblF4807Cc.Paid15EColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.EFiledColumn)
        End Function

        Public Sub SetEFiledNull()
            Me(Me.tabletblF4807Cc.EFiledColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEFiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.EFiledDateColumn)
        End Function

        Public Sub SetEFiledDateNull()
            Me(Me.tabletblF4807Cc.EFiledDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807Cc.AmendedDateColumn)
        End Function

        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4807Cc.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblF4807CcRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblF4807CcRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF4807CcRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF4807CcRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblF4807CGridViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807CGridViewRow)

        Private columnF4807CID As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnControlNo As Global.System.Data.DataColumn
        Private columnAcctNumber As Global.System.Data.DataColumn
        Private columnAcctDesc As Global.System.Data.DataColumn
        Private columnOrigAmend As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnAmended As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4807CGridView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property F4807CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property

        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        Public ReadOnly Property AcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctNumber
            End Get
        End Property

        Public ReadOnly Property AcctDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctDesc
            End Get
        End Property

        Public ReadOnly Property OrigAmendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAmend
            End Get
        End Property

        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        Public ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4807CGridViewRow
            Get
                Return CType(Me.Rows(index),tblF4807CGridViewRow)
            End Get
        End Property

        Public Event tblF4807CGridViewRowChanging As tblF4807CGridViewRowChangeEventHandler
        Public Event tblF4807CGridViewRowChanged As tblF4807CGridViewRowChangeEventHandler
        Public Event tblF4807CGridViewRowDeleting As tblF4807CGridViewRowChangeEventHandler
        Public Event tblF4807CGridViewRowDeleted As tblF4807CGridViewRowChangeEventHandler

        Public Overloads Sub AddtblF4807CGridViewRow(ByVal row As tblF4807CGridViewRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807CGridViewDataTable = CType(MyBase.Clone,tblF4807CGridViewDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807CGridViewDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnF4807CID = MyBase.Columns("F4807CID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnAcctNumber = MyBase.Columns("AcctNumber")
            Me.columnAcctDesc = MyBase.Columns("AcctDesc")
            Me.columnOrigAmend = MyBase.Columns("OrigAmend")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnAmended = MyBase.Columns("Amended")
        End Sub

        Private Sub InitClass()
            Me.columnF4807CID = New Global.System.Data.DataColumn("F4807CID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnControlNo = New Global.System.Data.DataColumn("ControlNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNo)
            Me.columnAcctNumber = New Global.System.Data.DataColumn("AcctNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctNumber)
            Me.columnAcctDesc = New Global.System.Data.DataColumn("AcctDesc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctDesc)
            Me.columnOrigAmend = New Global.System.Data.DataColumn("OrigAmend", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigAmend)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEFiled.DefaultValue = CType(False,Boolean)
            Me.columnAmended = New Global.System.Data.DataColumn("Amended", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmended)
        End Sub

        Public Function NewtblF4807CGridViewRow() As tblF4807CGridViewRow
            Return CType(Me.NewRow,tblF4807CGridViewRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807CGridViewRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807CGridViewRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4807CGridViewRowChanged(Me, New tblF4807CGridViewRowChangeEvent(CType(e.Row,tblF4807CGridViewRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4807CGridViewRowChanging(Me, New tblF4807CGridViewRowChangeEvent(CType(e.Row,tblF4807CGridViewRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4807CGridViewRowDeleted(Me, New tblF4807CGridViewRowChangeEvent(CType(e.Row,tblF4807CGridViewRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4807CGridViewRowDeleting(Me, New tblF4807CGridViewRowChangeEvent(CType(e.Row,tblF4807CGridViewRow), e.Action))
        End Sub

        Public Sub RemovetblF4807CGridViewRow(ByVal row As tblF4807CGridViewRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4807CGridViewRow
        Inherits Global.System.Data.DataRow

        Private tabletblF4807CGridView As tblF4807CGridViewDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807CGridView = CType(Me.Table,tblF4807CGridViewDataTable)
        End Sub

        Public Property F4807CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807CGridView.F4807CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CID' in table 'tblF4807CGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807CGridView.F4807CIDColumn) = value
            End Set
        End Property

        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.NameColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.PayeeCodeColumn) = value
            End Set
        End Property

        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.ControlNoColumn) = value
            End Set
        End Property

        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.AcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.AcctNumberColumn) = value
            End Set
        End Property

        Public Property AcctDesc() As String
            Get
                If Me.IsAcctDescNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.AcctDescColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.AcctDescColumn) = value
            End Set
        End Property

        Public Property OrigAmend() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807CGridView.OrigAmendColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAmend' in table 'tblF4807CGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807CGridView.OrigAmendColumn) = value
            End Set
        End Property

        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807CGridView.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4807CGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807CGridView.EFiledColumn) = value
            End Set
        End Property

        Public Property Amended() As String
            Get
                If Me.IsAmendedNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807CGridView.AmendedColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807CGridView.AmendedColumn) = value
            End Set
        End Property

        Public Function IsF4807CIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.F4807CIDColumn)
        End Function

        Public Sub SetF4807CIDNull()
            Me(Me.tabletblF4807CGridView.F4807CIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblF4807CGridView.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblF4807CGridView.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.PayeeCodeColumn)
        End Function

        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblF4807CGridView.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.ControlNoColumn)
        End Function

        Public Sub SetControlNoNull()
            Me(Me.tabletblF4807CGridView.ControlNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.AcctNumberColumn)
        End Function

        Public Sub SetAcctNumberNull()
            Me(Me.tabletblF4807CGridView.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcctDescNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.AcctDescColumn)
        End Function

        Public Sub SetAcctDescNull()
            Me(Me.tabletblF4807CGridView.AcctDescColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOrigAmendNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.OrigAmendColumn)
        End Function

        Public Sub SetOrigAmendNull()
            Me(Me.tabletblF4807CGridView.OrigAmendColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.EFiledColumn)
        End Function

        Public Sub SetEFiledNull()
            Me(Me.tabletblF4807CGridView.EFiledColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807CGridView.AmendedColumn)
        End Function

        Public Sub SetAmendedNull()
            Me(Me.tabletblF4807CGridView.AmendedColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblF4807CGridViewRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblF4807CGridViewRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF4807CGridViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF4807CGridViewRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblPayeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayeesRow)

        Private columnPayeeID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZip As Global.System.Data.DataColumn
        Private columnPayeePhone As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnTypeOfWithholding As Global.System.Data.DataColumn
        Private columnTypeOfEntity As Global.System.Data.DataColumn
        Private columnEngaged As Global.System.Data.DataColumn
        Private columnResidency As Global.System.Data.DataColumn
        Private columnCitizenship As Global.System.Data.DataColumn
        Private columnPayeeActive As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn
        Private columnCreatedDateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayees"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property

        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property

        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property

        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property

        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property

        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property

        Public ReadOnly Property PayeePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeePhone
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        Public ReadOnly Property TypeOfWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithholding
            End Get
        End Property

        Public ReadOnly Property TypeOfEntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfEntity
            End Get
        End Property

        Public ReadOnly Property EngagedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngaged
            End Get
        End Property

        Public ReadOnly Property ResidencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidency
            End Get
        End Property

        Public ReadOnly Property CitizenshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenship
            End Get
        End Property

        Public ReadOnly Property PayeeActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeActive
            End Get
        End Property

        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

        Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblPayeesRow
            Get
                Return CType(Me.Rows(index),tblPayeesRow)
            End Get
        End Property

        Public Event tblPayeesRowChanging As tblPayeesRowChangeEventHandler
        Public Event tblPayeesRowChanged As tblPayeesRowChangeEventHandler
        Public Event tblPayeesRowDeleting As tblPayeesRowChangeEventHandler
        Public Event tblPayeesRowDeleted As tblPayeesRowChangeEventHandler

        Public Overloads Sub AddtblPayeesRow(ByVal row As tblPayeesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByPayeeID(ByVal PayeeID As Integer) As tblPayeesRow
            Return CType(Me.Rows.Find(New Object() {PayeeID}),tblPayeesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayeesDataTable = CType(MyBase.Clone,tblPayeesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayeesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnPayeePhone = MyBase.Columns("PayeePhone")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnTypeOfWithholding = MyBase.Columns("TypeOfWithholding")
            Me.columnTypeOfEntity = MyBase.Columns("TypeOfEntity")
            Me.columnEngaged = MyBase.Columns("Engaged")
            Me.columnResidency = MyBase.Columns("Residency")
            Me.columnCitizenship = MyBase.Columns("Citizenship")
            Me.columnPayeeActive = MyBase.Columns("PayeeActive")
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
        End Sub

        Private Sub InitClass()
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnPayeePhone = New Global.System.Data.DataColumn("PayeePhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeePhone)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnTypeOfWithholding = New Global.System.Data.DataColumn("TypeOfWithholding", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithholding)
            Me.columnTypeOfEntity = New Global.System.Data.DataColumn("TypeOfEntity", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfEntity)
            Me.columnEngaged = New Global.System.Data.DataColumn("Engaged", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngaged)
            Me.columnEngaged.DefaultValue = CType(False,Boolean)
            Me.columnResidency = New Global.System.Data.DataColumn("Residency", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidency)
            Me.columnCitizenship = New Global.System.Data.DataColumn("Citizenship", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenship)
            Me.columnPayeeActive = New Global.System.Data.DataColumn("PayeeActive", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeActive)
            Me.columnPayeeActive.DefaultValue = CType(False,Boolean)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnCreatedDateTime = New Global.System.Data.DataColumn("CreatedDateTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedDateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPayeeID}, true))
            Me.columnPayeeID.DefaultValue = CType(0,Integer)
            Me.columnPayeeID.AllowDBNull = false
        End Sub

        Public Function NewtblPayeesRow() As tblPayeesRow
            Return CType(Me.NewRow,tblPayeesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayeesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayeesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPayeesRowChanged(Me, New tblPayeesRowChangeEvent(CType(e.Row,tblPayeesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPayeesRowChanging(Me, New tblPayeesRowChangeEvent(CType(e.Row,tblPayeesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPayeesRowDeleted(Me, New tblPayeesRowChangeEvent(CType(e.Row,tblPayeesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPayeesRowDeleting(Me, New tblPayeesRowChangeEvent(CType(e.Row,tblPayeesRow), e.Action))
        End Sub

        Public Sub RemovetblPayeesRow(ByVal row As tblPayeesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPayeesRow
        Inherits Global.System.Data.DataRow

        Private tabletblPayees As tblPayeesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayees = CType(Me.Table,tblPayeesDataTable)
        End Sub

        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.PayeeIDColumn) = value
            End Set
        End Property

        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.EntityIDColumn) = value
            End Set
        End Property

        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.NameColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeeCodeColumn) = value
            End Set
        End Property

        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeeAddress1Column) = value
            End Set
        End Property

        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeeAddress2Column) = value
            End Set
        End Property

        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeeCityColumn) = value
            End Set
        End Property

        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeeStateColumn) = value
            End Set
        End Property

        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeeZipColumn) = value
            End Set
        End Property

        Public Property PayeePhone() As String
            Get
                If Me.IsPayeePhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayees.PayeePhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayees.PayeePhoneColumn) = value
            End Set
        End Property

        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.TypeOfBusinessColumn) = value
            End Set
        End Property

        Public Property TypeOfWithholding() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.TypeOfWithholdingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithholding' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.TypeOfWithholdingColumn) = value
            End Set
        End Property

        Public Property TypeOfEntity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.TypeOfEntityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfEntity' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.TypeOfEntityColumn) = value
            End Set
        End Property

        Public Property Engaged() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.EngagedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Engaged' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.EngagedColumn) = value
            End Set
        End Property

        Public Property Residency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.ResidencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Residency' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.ResidencyColumn) = value
            End Set
        End Property

        Public Property Citizenship() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.CitizenshipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citizenship' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.CitizenshipColumn) = value
            End Set
        End Property

        Public Property PayeeActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.PayeeActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeActive' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.PayeeActiveColumn) = value
            End Set
        End Property

        Public Property ImportID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.ImportIDColumn) = value
            End Set
        End Property

        Public Property CreatedDateTime() As DateTime
            Get
                Try 
                    Return CType(Me(Me.tabletblPayees.CreatedDateTimeColumn),DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.CreatedDateTimeColumn) = value
            End Set
        End Property

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.EntityIDColumn)
        End Function

        Public Sub SetEntityIDNull()
            Me(Me.tabletblPayees.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblPayees.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblPayees.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeCodeColumn)
        End Function

        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblPayees.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeAddress1Column)
        End Function

        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblPayees.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeAddress2Column)
        End Function

        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblPayees.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeCityColumn)
        End Function

        Public Sub SetPayeeCityNull()
            Me(Me.tabletblPayees.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeStateColumn)
        End Function

        Public Sub SetPayeeStateNull()
            Me(Me.tabletblPayees.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeZipColumn)
        End Function

        Public Sub SetPayeeZipNull()
            Me(Me.tabletblPayees.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeePhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeePhoneColumn)
        End Function

        Public Sub SetPayeePhoneNull()
            Me(Me.tabletblPayees.PayeePhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.TypeOfBusinessColumn)
        End Function

        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblPayees.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfWithholdingNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.TypeOfWithholdingColumn)
        End Function

        Public Sub SetTypeOfWithholdingNull()
            Me(Me.tabletblPayees.TypeOfWithholdingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfEntityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.TypeOfEntityColumn)
        End Function

        Public Sub SetTypeOfEntityNull()
            Me(Me.tabletblPayees.TypeOfEntityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEngagedNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.EngagedColumn)
        End Function

        Public Sub SetEngagedNull()
            Me(Me.tabletblPayees.EngagedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsResidencyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.ResidencyColumn)
        End Function

        Public Sub SetResidencyNull()
            Me(Me.tabletblPayees.ResidencyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCitizenshipNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.CitizenshipColumn)
        End Function

        Public Sub SetCitizenshipNull()
            Me(Me.tabletblPayees.CitizenshipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeActiveColumn)
        End Function

        Public Sub SetPayeeActiveNull()
            Me(Me.tabletblPayees.PayeeActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImportIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.ImportIDColumn)
        End Function

        Public Sub SetImportIDNull()
            Me(Me.tabletblPayees.ImportIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCreatedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.CreatedDateTimeColumn)
        End Function

        Public Sub SetCreatedDateTimeNull()
            Me(Me.tabletblPayees.CreatedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPayeesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblPayeesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblPayeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblPayeesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblPayeesAcctsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPayeesAcctsRow)

        Private columnAcctID As Global.System.Data.DataColumn
        Private columnPayeeID As Global.System.Data.DataColumn
        Private columnAcctNumber As Global.System.Data.DataColumn
        Private columnAcctDesc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblPayeesAccts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property AcctIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctID
            End Get
        End Property

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property AcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctNumber
            End Get
        End Property

        Public ReadOnly Property AcctDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctDesc
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblPayeesAcctsRow
            Get
                Return CType(Me.Rows(index),tblPayeesAcctsRow)
            End Get
        End Property

        Public Event tblPayeesAcctsRowChanging As tblPayeesAcctsRowChangeEventHandler
        Public Event tblPayeesAcctsRowChanged As tblPayeesAcctsRowChangeEventHandler
        Public Event tblPayeesAcctsRowDeleting As tblPayeesAcctsRowChangeEventHandler
        Public Event tblPayeesAcctsRowDeleted As tblPayeesAcctsRowChangeEventHandler

        Public Overloads Sub AddtblPayeesAcctsRow(ByVal row As tblPayeesAcctsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByAcctID(ByVal AcctID As Integer) As tblPayeesAcctsRow
            Return CType(Me.Rows.Find(New Object() {AcctID}),tblPayeesAcctsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPayeesAcctsDataTable = CType(MyBase.Clone,tblPayeesAcctsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPayeesAcctsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnAcctNumber = MyBase.Columns("AcctNumber")
            Me.columnAcctDesc = MyBase.Columns("AcctDesc")
        End Sub

        Private Sub InitClass()
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnAcctNumber = New Global.System.Data.DataColumn("AcctNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctNumber)
            Me.columnAcctDesc = New Global.System.Data.DataColumn("AcctDesc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcctID}, true))
            Me.columnAcctID.AutoIncrement = true
            Me.columnAcctID.AutoIncrementSeed = -1
            Me.columnAcctID.AutoIncrementStep = -1
            Me.columnAcctID.AllowDBNull = false
            Me.columnAcctID.Unique = true
        End Sub

        Public Function NewtblPayeesAcctsRow() As tblPayeesAcctsRow
            Return CType(Me.NewRow,tblPayeesAcctsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPayeesAcctsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPayeesAcctsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPayeesAcctsRowChanged(Me, New tblPayeesAcctsRowChangeEvent(CType(e.Row,tblPayeesAcctsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPayeesAcctsRowChanging(Me, New tblPayeesAcctsRowChangeEvent(CType(e.Row,tblPayeesAcctsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPayeesAcctsRowDeleted(Me, New tblPayeesAcctsRowChangeEvent(CType(e.Row,tblPayeesAcctsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPayeesAcctsRowDeleting(Me, New tblPayeesAcctsRowChangeEvent(CType(e.Row,tblPayeesAcctsRow), e.Action))
        End Sub

        Public Sub RemovetblPayeesAcctsRow(ByVal row As tblPayeesAcctsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPayeesAcctsRow
        Inherits Global.System.Data.DataRow

        Private tabletblPayeesAccts As tblPayeesAcctsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayeesAccts = CType(Me.Table,tblPayeesAcctsDataTable)
        End Sub

        Public Property AcctID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayeesAccts.AcctIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctID' in table 'tblPayeesAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayeesAccts.AcctIDColumn) = value
            End Set
        End Property

        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPayeesAccts.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblPayeesAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayeesAccts.PayeeIDColumn) = value
            End Set
        End Property

        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayeesAccts.AcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayeesAccts.AcctNumberColumn) = value
            End Set
        End Property

        Public Property AcctDesc() As String
            Get
                If Me.IsAcctDescNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblPayeesAccts.AcctDescColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPayeesAccts.AcctDescColumn) = value
            End Set
        End Property

        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.PayeeIDColumn)
        End Function

        Public Sub SetPayeeIDNull()
            Me(Me.tabletblPayeesAccts.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.AcctNumberColumn)
        End Function

        Public Sub SetAcctNumberNull()
            Me(Me.tabletblPayeesAccts.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcctDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.AcctDescColumn)
        End Function

        Public Sub SetAcctDescNull()
            Me(Me.tabletblPayeesAccts.AcctDescColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblPayeesAcctsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblPayeesAcctsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblPayeesAcctsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblPayeesAcctsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblRptF4807CDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRptF4807CRow)

        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        Private columnCompanyPhone As Global.System.Data.DataColumn
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        Private columnCompanyBankAcct As Global.System.Data.DataColumn
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        Private columnContactPerson As Global.System.Data.DataColumn
        Private columnContactPhone As Global.System.Data.DataColumn
        Private columnContactEmail As Global.System.Data.DataColumn
        Private columnCompanyPIN As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZip As Global.System.Data.DataColumn
        Private columnPayeePhone As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnF4807CID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnPayeeID As Global.System.Data.DataColumn
        Private columnF4807CDup As Global.System.Data.DataColumn
        Private columnF4807CAmended As Global.System.Data.DataColumn
        Private columnoptFormDist As Global.System.Data.DataColumn
        Private columnoptPlan As Global.System.Data.DataColumn
        Private columnDistributionCode As Global.System.Data.DataColumn
        Private columnAccountID As Global.System.Data.DataColumn
        Private columnControlNo As Global.System.Data.DataColumn
        Private columnAcctNumber As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnPaid1 As Global.System.Data.DataColumn
        Private columnPaid2 As Global.System.Data.DataColumn
        Private columnPaid3 As Global.System.Data.DataColumn
        Private columnPaid4 As Global.System.Data.DataColumn
        Private columnPaid5 As Global.System.Data.DataColumn
        Private columnPaid6 As Global.System.Data.DataColumn
        Private columnPaid7 As Global.System.Data.DataColumn
        Private columnPaid8 As Global.System.Data.DataColumn
        Private columnPaid9 As Global.System.Data.DataColumn
        Private columnPaid10 As Global.System.Data.DataColumn
        Private columnPaid11 As Global.System.Data.DataColumn
        Private columnPaid12 As Global.System.Data.DataColumn
        Private columnPaid13 As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnPaid14 As Global.System.Data.DataColumn
        Private columnPaid15A As Global.System.Data.DataColumn
        Private columnPaid15B As Global.System.Data.DataColumn
        Private columnPaid15C As Global.System.Data.DataColumn
        Private columnPaid15D As Global.System.Data.DataColumn
        Private columnPaid15E As Global.System.Data.DataColumn
        Private columnPaid16 As Global.System.Data.DataColumn
        Private columnTypeOfWithholding As Global.System.Data.DataColumn
        Private columnPayeeActive As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblRptF4807C"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property

        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property

        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property

        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property

        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property

        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property

        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property

        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property

        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property

        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property

        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property

        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property

        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property

        Public ReadOnly Property PayeePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeePhone
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        Public ReadOnly Property F4807CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CID
            End Get
        End Property

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property F4807CDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CDup
            End Get
        End Property

        Public ReadOnly Property F4807CAmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CAmended
            End Get
        End Property

        Public ReadOnly Property optFormDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFormDist
            End Get
        End Property

        Public ReadOnly Property optPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptPlan
            End Get
        End Property

        Public ReadOnly Property DistributionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCode
            End Get
        End Property

        Public ReadOnly Property AccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountID
            End Get
        End Property

        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        Public ReadOnly Property AcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctNumber
            End Get
        End Property

        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property

        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

        Public ReadOnly Property Paid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1
            End Get
        End Property

        Public ReadOnly Property Paid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2
            End Get
        End Property

        Public ReadOnly Property Paid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3
            End Get
        End Property

        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property

        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property

        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property

        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property

        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property

        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
            End Get
        End Property

        Public ReadOnly Property Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10
            End Get
        End Property

        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property

        Public ReadOnly Property Paid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12
            End Get
        End Property

        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
            End Get
        End Property

        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        Public ReadOnly Property Paid14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14
            End Get
        End Property

        Public ReadOnly Property Paid15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15A
            End Get
        End Property

        Public ReadOnly Property Paid15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15B
            End Get
        End Property

        Public ReadOnly Property Paid15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15C
            End Get
        End Property

        Public ReadOnly Property Paid15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15D
            End Get
        End Property

        Public ReadOnly Property Paid15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15E
            End Get
        End Property

        Public ReadOnly Property Paid16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid16
            End Get
        End Property

        Public ReadOnly Property TypeOfWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithholding
            End Get
        End Property

        Public ReadOnly Property PayeeActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeActive
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblRptF4807CRow
            Get
                Return CType(Me.Rows(index),tblRptF4807CRow)
            End Get
        End Property

        Public Event tblRptF4807CRowChanging As tblRptF4807CRowChangeEventHandler
        Public Event tblRptF4807CRowChanged As tblRptF4807CRowChangeEventHandler
        Public Event tblRptF4807CRowDeleting As tblRptF4807CRowChangeEventHandler
        Public Event tblRptF4807CRowDeleted As tblRptF4807CRowChangeEventHandler

        Public Overloads Sub AddtblRptF4807CRow(ByVal row As tblRptF4807CRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRptF4807CDataTable = CType(MyBase.Clone,tblRptF4807CDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRptF4807CDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyBankAcct = MyBase.Columns("CompanyBankAcct")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnPayeePhone = MyBase.Columns("PayeePhone")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnF4807CID = MyBase.Columns("F4807CID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnF4807CDup = MyBase.Columns("F4807CDup")
            Me.columnF4807CAmended = MyBase.Columns("F4807CAmended")
            Me.columnoptFormDist = MyBase.Columns("optFormDist")
            Me.columnoptPlan = MyBase.Columns("optPlan")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
            Me.columnAccountID = MyBase.Columns("AccountID")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnAcctNumber = MyBase.Columns("AcctNumber")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnPaid1 = MyBase.Columns("Paid1")
            Me.columnPaid2 = MyBase.Columns("Paid2")
            Me.columnPaid3 = MyBase.Columns("Paid3")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid12 = MyBase.Columns("Paid12")
            Me.columnPaid13 = MyBase.Columns("Paid13")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnPaid14 = MyBase.Columns("Paid14")
            Me.columnPaid15A = MyBase.Columns("Paid15A")
            Me.columnPaid15B = MyBase.Columns("Paid15B")
            Me.columnPaid15C = MyBase.Columns("Paid15C")
            Me.columnPaid15D = MyBase.Columns("Paid15D")
            Me.columnPaid15E = MyBase.Columns("Paid15E")
            Me.columnPaid16 = MyBase.Columns("Paid16")
            Me.columnTypeOfWithholding = MyBase.Columns("TypeOfWithholding")
            Me.columnPayeeActive = MyBase.Columns("PayeeActive")
        End Sub

        Private Sub InitClass()
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyPhone = New Global.System.Data.DataColumn("CompanyPhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhone)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyBankAcct = New Global.System.Data.DataColumn("CompanyBankAcct", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyBankAcct)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnCompanyPIN = New Global.System.Data.DataColumn("CompanyPIN", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPIN)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnPayeePhone = New Global.System.Data.DataColumn("PayeePhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeePhone)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnF4807CID = New Global.System.Data.DataColumn("F4807CID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnF4807CDup = New Global.System.Data.DataColumn("F4807CDup", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CDup)
            Me.columnF4807CDup.DefaultValue = CType(False,Boolean)
            Me.columnF4807CAmended = New Global.System.Data.DataColumn("F4807CAmended", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CAmended)
            Me.columnF4807CAmended.DefaultValue = CType(False,Boolean)
            Me.columnoptFormDist = New Global.System.Data.DataColumn("optFormDist", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFormDist)
            Me.columnoptPlan = New Global.System.Data.DataColumn("optPlan", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPlan)
            Me.columnDistributionCode = New Global.System.Data.DataColumn("DistributionCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCode)
            Me.columnAccountID = New Global.System.Data.DataColumn("AccountID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountID)
            Me.columnControlNo = New Global.System.Data.DataColumn("ControlNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNo)
            Me.columnAcctNumber = New Global.System.Data.DataColumn("AcctNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctNumber)
            Me.columnEFiled = New Global.System.Data.DataColumn("EFiled", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFiled)
            Me.columnEFiled.DefaultValue = CType(False,Boolean)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnPaid1 = New Global.System.Data.DataColumn("Paid1", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1)
            Me.columnPaid1.DefaultValue = CType(0D,Decimal)
            Me.columnPaid2 = New Global.System.Data.DataColumn("Paid2", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2)
            Me.columnPaid2.DefaultValue = CType(0D,Decimal)
            Me.columnPaid3 = New Global.System.Data.DataColumn("Paid3", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3)
            Me.columnPaid3.DefaultValue = CType(0D,Decimal)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid4.DefaultValue = CType(0D,Decimal)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid5.DefaultValue = CType(0D,Decimal)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid6.DefaultValue = CType(0D,Decimal)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid7.DefaultValue = CType(0D,Decimal)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid8.DefaultValue = CType(0D,Decimal)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid9.DefaultValue = CType(0D,Decimal)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid10.DefaultValue = CType(0D,Decimal)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid11.DefaultValue = CType(0D,Decimal)
            Me.columnPaid12 = New Global.System.Data.DataColumn("Paid12", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12)
            Me.columnPaid12.DefaultValue = CType(0D,Decimal)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
            Me.columnPaid13.DefaultValue = CType(0D,Decimal)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnPaid14 = New Global.System.Data.DataColumn("Paid14", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14)
            Me.columnPaid14.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15A = New Global.System.Data.DataColumn("Paid15A", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15A)
            Me.columnPaid15A.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15B = New Global.System.Data.DataColumn("Paid15B", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15B)
            Me.columnPaid15B.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15C = New Global.System.Data.DataColumn("Paid15C", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15C)
            Me.columnPaid15C.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15D = New Global.System.Data.DataColumn("Paid15D", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15D)
            Me.columnPaid15D.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15E = New Global.System.Data.DataColumn("Paid15E", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15E)
            Me.columnPaid15E.DefaultValue = CType(0D,Decimal)
            Me.columnPaid16 = New Global.System.Data.DataColumn("Paid16", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid16)
            Me.columnPaid16.DefaultValue = CType(0D,Decimal)
            Me.columnTypeOfWithholding = New Global.System.Data.DataColumn("TypeOfWithholding", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfWithholding)
            Me.columnPayeeActive = New Global.System.Data.DataColumn("PayeeActive", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeActive)
            Me.columnPayeeActive.DefaultValue = CType(False,Boolean)
        End Sub

        Public Function NewtblRptF4807CRow() As tblRptF4807CRow
            Return CType(Me.NewRow,tblRptF4807CRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRptF4807CRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRptF4807CRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRptF4807CRowChanged(Me, New tblRptF4807CRowChangeEvent(CType(e.Row,tblRptF4807CRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRptF4807CRowChanging(Me, New tblRptF4807CRowChangeEvent(CType(e.Row,tblRptF4807CRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRptF4807CRowDeleted(Me, New tblRptF4807CRowChangeEvent(CType(e.Row,tblRptF4807CRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRptF4807CRowDeleting(Me, New tblRptF4807CRowChangeEvent(CType(e.Row,tblRptF4807CRow), e.Action))
        End Sub

        Public Sub RemovetblRptF4807CRow(ByVal row As tblRptF4807CRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblRptF4807CRow
        Inherits Global.System.Data.DataRow

        Private tabletblRptF4807C As tblRptF4807CDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRptF4807C = CType(Me.Table,tblRptF4807CDataTable)
        End Sub

        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyNameColumn) = value
            End Set
        End Property

        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyIDNumberColumn) = value
            End Set
        End Property

        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPostalAddress1Column) = value
            End Set
        End Property

        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPostalAddress2Column) = value
            End Set
        End Property

        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPostalCityColumn) = value
            End Set
        End Property

        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPostalStateColumn) = value
            End Set
        End Property

        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPostalZipColumn) = value
            End Set
        End Property

        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPhoneColumn) = value
            End Set
        End Property

        Public Property CompanyTypeofBusiness() As String
            Get
                If Me.IsCompanyTypeofBusinessNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyTypeofBusinessColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyBankAcctColumn) = value
            End Set
        End Property

        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyTaxYearColumn) = value
            End Set
        End Property

        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.ContactPersonColumn) = value
            End Set
        End Property

        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.ContactPhoneColumn) = value
            End Set
        End Property

        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.ContactEmailColumn) = value
            End Set
        End Property

        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.CompanyPINColumn) = value
            End Set
        End Property

        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.NameColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeCodeColumn) = value
            End Set
        End Property

        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeAddress1Column) = value
            End Set
        End Property

        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeAddress2Column) = value
            End Set
        End Property

        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeCityColumn) = value
            End Set
        End Property

        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeStateColumn) = value
            End Set
        End Property

        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeZipColumn) = value
            End Set
        End Property

        Public Property PayeePhone() As String
            Get
                If Me.IsPayeePhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.PayeePhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeePhoneColumn) = value
            End Set
        End Property

        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.TypeOfBusinessColumn) = value
            End Set
        End Property

        Public Property F4807CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.F4807CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CID' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.F4807CIDColumn) = value
            End Set
        End Property

        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.EntityIDColumn) = value
            End Set
        End Property

        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeIDColumn) = value
            End Set
        End Property

        Public Property F4807CDup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.F4807CDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CDup' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.F4807CDupColumn) = value
            End Set
        End Property

        Public Property F4807CAmended() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.F4807CAmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CAmended' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.F4807CAmendedColumn) = value
            End Set
        End Property

        Public Property optFormDist() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.optFormDistColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFormDist' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.optFormDistColumn) = value
            End Set
        End Property

        Public Property optPlan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.optPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPlan' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.optPlanColumn) = value
            End Set
        End Property

        Public Property DistributionCode() As String
            Get
                If Me.IsDistributionCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.DistributionCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.DistributionCodeColumn) = value
            End Set
        End Property

        Public Property AccountID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.AccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountID' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.AccountIDColumn) = value
            End Set
        End Property

        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.ControlNoColumn) = value
            End Set
        End Property

        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.AcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.AcctNumberColumn) = value
            End Set
        End Property

        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.EFiledColumn) = value
            End Set
        End Property

        Public Property EfiledDate() As DateTime
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.EfiledDateColumn),DateTime)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.EfiledDateColumn) = value
            End Set
        End Property

        Public Property Paid1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid1' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid1Column) = value
            End Set
        End Property

        Public Property Paid2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid2' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid2Column) = value
            End Set
        End Property

        Public Property Paid3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid3' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid3Column) = value
            End Set
        End Property

        Public Property Paid4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid8Column) = value
            End Set
        End Property

        Public Property Paid9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid9Column) = value
            End Set
        End Property

        Public Property Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid10Column) = value
            End Set
        End Property

        Public Property Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid11Column) = value
            End Set
        End Property

        Public Property Paid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid12' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid12Column) = value
            End Set
        End Property

        Public Property Paid13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid13Column) = value
            End Set
        End Property

        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4807C.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4807C.AmendedDateColumn) = value
            End Set
        End Property

        Public Property Paid14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid14' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid14Column) = value
            End Set
        End Property

        Public Property Paid15A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid15AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15A' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid15AColumn) = value
            End Set
        End Property

        Public Property Paid15B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid15BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15B' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid15BColumn) = value
            End Set
        End Property

        Public Property Paid15C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid15CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15C' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid15CColumn) = value
            End Set
        End Property

        Public Property Paid15D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid15DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15D' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid15DColumn) = value
            End Set
        End Property

        Public Property Paid15E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid15EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15E' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid15EColumn) = value
            End Set
        End Property

        Public Property Paid16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.Paid16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid16' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.Paid16Column) = value
            End Set
        End Property

        Public Property TypeOfWithholding() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.TypeOfWithholdingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithholding' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.TypeOfWithholdingColumn) = value
            End Set
        End Property

        Public Property PayeeActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4807C.PayeeActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeActive' in table 'tblRptF4807C' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4807C.PayeeActiveColumn) = value
            End Set
        End Property

        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyNameColumn)
        End Function

        Public Sub SetCompanyNameNull()
            Me(Me.tabletblRptF4807C.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyIDNumberColumn)
        End Function

        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblRptF4807C.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPostalAddress1Column)
        End Function

        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblRptF4807C.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPostalAddress2Column)
        End Function

        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblRptF4807C.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPostalCityColumn)
        End Function

        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblRptF4807C.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPostalStateColumn)
        End Function

        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblRptF4807C.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPostalZipColumn)
        End Function

        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblRptF4807C.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPhoneColumn)
        End Function

        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblRptF4807C.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyTypeofBusinessColumn)
        End Function

        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblRptF4807C.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyBankAcctColumn)
        End Function

        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblRptF4807C.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyTaxYearColumn)
        End Function

        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblRptF4807C.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.ContactPersonColumn)
        End Function

        Public Sub SetContactPersonNull()
            Me(Me.tabletblRptF4807C.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.ContactPhoneColumn)
        End Function

        Public Sub SetContactPhoneNull()
            Me(Me.tabletblRptF4807C.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.ContactEmailColumn)
        End Function

        Public Sub SetContactEmailNull()
            Me(Me.tabletblRptF4807C.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.CompanyPINColumn)
        End Function

        Public Sub SetCompanyPINNull()
            Me(Me.tabletblRptF4807C.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblRptF4807C.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblRptF4807C.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeCodeColumn)
        End Function

        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblRptF4807C.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeAddress1Column)
        End Function

        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblRptF4807C.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeAddress2Column)
        End Function

        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblRptF4807C.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeCityColumn)
        End Function

        Public Sub SetPayeeCityNull()
            Me(Me.tabletblRptF4807C.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeStateColumn)
        End Function

        Public Sub SetPayeeStateNull()
            Me(Me.tabletblRptF4807C.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeZipColumn)
        End Function

        Public Sub SetPayeeZipNull()
            Me(Me.tabletblRptF4807C.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeePhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeePhoneColumn)
        End Function

        Public Sub SetPayeePhoneNull()
            Me(Me.tabletblRptF4807C.PayeePhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.TypeOfBusinessColumn)
        End Function

        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblRptF4807C.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.F4807CIDColumn)
        End Function

        Public Sub SetF4807CIDNull()
            Me(Me.tabletblRptF4807C.F4807CIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.EntityIDColumn)
        End Function

        Public Sub SetEntityIDNull()
            Me(Me.tabletblRptF4807C.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeIDColumn)
        End Function

        Public Sub SetPayeeIDNull()
            Me(Me.tabletblRptF4807C.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CDupNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.F4807CDupColumn)
        End Function

        Public Sub SetF4807CDupNull()
            Me(Me.tabletblRptF4807C.F4807CDupColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.F4807CAmendedColumn)
        End Function

        Public Sub SetF4807CAmendedNull()
            Me(Me.tabletblRptF4807C.F4807CAmendedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptFormDistNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.optFormDistColumn)
        End Function

        Public Sub SetoptFormDistNull()
            Me(Me.tabletblRptF4807C.optFormDistColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptPlanNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.optPlanColumn)
        End Function

        Public Sub SetoptPlanNull()
            Me(Me.tabletblRptF4807C.optPlanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.DistributionCodeColumn)
        End Function

        Public Sub SetDistributionCodeNull()
            Me(Me.tabletblRptF4807C.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAccountIDNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.AccountIDColumn)
        End Function

        Public Sub SetAccountIDNull()
            Me(Me.tabletblRptF4807C.AccountIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.ControlNoColumn)
        End Function

        Public Sub SetControlNoNull()
            Me(Me.tabletblRptF4807C.ControlNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.AcctNumberColumn)
        End Function

        Public Sub SetAcctNumberNull()
            Me(Me.tabletblRptF4807C.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.EFiledColumn)
        End Function

        Public Sub SetEFiledNull()
            Me(Me.tabletblRptF4807C.EFiledColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEfiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.EfiledDateColumn)
        End Function

        Public Sub SetEfiledDateNull()
            Me(Me.tabletblRptF4807C.EfiledDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid1Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid1Column)
        End Function

        Public Sub SetPaid1Null()
            Me(Me.tabletblRptF4807C.Paid1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid2Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid2Column)
        End Function

        Public Sub SetPaid2Null()
            Me(Me.tabletblRptF4807C.Paid2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid3Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid3Column)
        End Function

        Public Sub SetPaid3Null()
            Me(Me.tabletblRptF4807C.Paid3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tabletblRptF4807C.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tabletblRptF4807C.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tabletblRptF4807C.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tabletblRptF4807C.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tabletblRptF4807C.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid9Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid9Column)
        End Function

        Public Sub SetPaid9Null()
            Me(Me.tabletblRptF4807C.Paid9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid10Column)
        End Function

        Public Sub SetPaid10Null()
            Me(Me.tabletblRptF4807C.Paid10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tabletblRptF4807C.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid12Column)
        End Function

        Public Sub SetPaid12Null()
            Me(Me.tabletblRptF4807C.Paid12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid13Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid13Column)
        End Function

        Public Sub SetPaid13Null()
            Me(Me.tabletblRptF4807C.Paid13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.AmendedDateColumn)
        End Function

        Public Sub SetAmendedDateNull()
            Me(Me.tabletblRptF4807C.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid14Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid14Column)
        End Function

        Public Sub SetPaid14Null()
            Me(Me.tabletblRptF4807C.Paid14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ANull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid15AColumn)
        End Function

        Public Sub SetPaid15ANull()
            Me(Me.tabletblRptF4807C.Paid15AColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15BNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid15BColumn)
        End Function

        Public Sub SetPaid15BNull()
            Me(Me.tabletblRptF4807C.Paid15BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15CNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid15CColumn)
        End Function

        Public Sub SetPaid15CNull()
            Me(Me.tabletblRptF4807C.Paid15CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15DNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid15DColumn)
        End Function

        Public Sub SetPaid15DNull()
            Me(Me.tabletblRptF4807C.Paid15DColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ENull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid15EColumn)
        End Function

        Public Sub SetPaid15ENull()
            Me(Me.tabletblRptF4807C.Paid15EColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid16Null() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.Paid16Column)
        End Function

        Public Sub SetPaid16Null()
            Me(Me.tabletblRptF4807C.Paid16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfWithholdingNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.TypeOfWithholdingColumn)
        End Function

        Public Sub SetTypeOfWithholdingNull()
            Me(Me.tabletblRptF4807C.TypeOfWithholdingColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblRptF4807C.PayeeActiveColumn)
        End Function

        Public Sub SetPayeeActiveNull()
            Me(Me.tabletblRptF4807C.PayeeActiveColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblRptF4807CRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblRptF4807CRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblRptF4807CRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblRptF4807CRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblElectronicFilingDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblElectronicFilingRow)

        Private columnF4807CID As Global.System.Data.DataColumn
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
        Private columnBankAcctNumber As Global.System.Data.DataColumn
        Private columnoptFormDist As Global.System.Data.DataColumn
        Private columnoptPlan As Global.System.Data.DataColumn
        Private columnDistributionCode As Global.System.Data.DataColumn
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnF4807CAmended As Global.System.Data.DataColumn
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
        Private columnPaid1 As Global.System.Data.DataColumn
        Private columnPaid2 As Global.System.Data.DataColumn
        Private columnPaid3 As Global.System.Data.DataColumn
        Private columnPaid4 As Global.System.Data.DataColumn
        Private columnPaid5 As Global.System.Data.DataColumn
        Private columnPaid6 As Global.System.Data.DataColumn
        Private columnPaid7 As Global.System.Data.DataColumn
        Private columnPaid8 As Global.System.Data.DataColumn
        Private columnPaid9 As Global.System.Data.DataColumn
        Private columnPaid10 As Global.System.Data.DataColumn
        Private columnPaid11 As Global.System.Data.DataColumn
        Private columnPaid12 As Global.System.Data.DataColumn
        Private columnPaid13 As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnPaid14 As Global.System.Data.DataColumn
        Private columnPaid15A As Global.System.Data.DataColumn
        Private columnPaid15B As Global.System.Data.DataColumn
        Private columnPaid15C As Global.System.Data.DataColumn
        Private columnPaid15D As Global.System.Data.DataColumn
        Private columnPaid15E As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblElectronicFiling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property F4807CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CID
            End Get
        End Property

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property

        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property

        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property

        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property

        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property

        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        Public ReadOnly Property BankAcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAcctNumber
            End Get
        End Property

        Public ReadOnly Property optFormDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFormDist
            End Get
        End Property

        Public ReadOnly Property optPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptPlan
            End Get
        End Property

        Public ReadOnly Property DistributionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCode
            End Get
        End Property

        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property

        Public ReadOnly Property F4807CAmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CAmended
            End Get
        End Property

        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property

        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property

        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property

        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property

        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property

        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property

        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property

        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property

        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property

        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property

        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property

        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property

        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property

        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property

        Public ReadOnly Property Paid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1
            End Get
        End Property

        Public ReadOnly Property Paid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2
            End Get
        End Property

        Public ReadOnly Property Paid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3
            End Get
        End Property

        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property

        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property

        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property

        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property

        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property

        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
            End Get
        End Property

        Public ReadOnly Property Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10
            End Get
        End Property

        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property

        Public ReadOnly Property Paid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12
            End Get
        End Property

        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
            End Get
        End Property

        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property

        Public ReadOnly Property Paid14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14
            End Get
        End Property

        Public ReadOnly Property Paid15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15A
            End Get
        End Property

        Public ReadOnly Property Paid15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15B
            End Get
        End Property

        Public ReadOnly Property Paid15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15C
            End Get
        End Property

        Public ReadOnly Property Paid15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15D
            End Get
        End Property

        Public ReadOnly Property Paid15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15E
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblElectronicFilingRow
            Get
                Return CType(Me.Rows(index),tblElectronicFilingRow)
            End Get
        End Property

        Public Event tblElectronicFilingRowChanging As tblElectronicFilingRowChangeEventHandler
        Public Event tblElectronicFilingRowChanged As tblElectronicFilingRowChangeEventHandler
        Public Event tblElectronicFilingRowDeleting As tblElectronicFilingRowChangeEventHandler
        Public Event tblElectronicFilingRowDeleted As tblElectronicFilingRowChangeEventHandler

        Public Overloads Sub AddtblElectronicFilingRow(ByVal row As tblElectronicFilingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblElectronicFilingDataTable = CType(MyBase.Clone,tblElectronicFilingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblElectronicFilingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnF4807CID = MyBase.Columns("F4807CID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnBankAcctNumber = MyBase.Columns("BankAcctNumber")
            Me.columnoptFormDist = MyBase.Columns("optFormDist")
            Me.columnoptPlan = MyBase.Columns("optPlan")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnF4807CAmended = MyBase.Columns("F4807CAmended")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyPhysicalAddress1 = MyBase.Columns("CompanyPhysicalAddress1")
            Me.columnCompanyPhysicalAddress2 = MyBase.Columns("CompanyPhysicalAddress2")
            Me.columnCompanyPhysicalCity = MyBase.Columns("CompanyPhysicalCity")
            Me.columnCompanyPhysicalState = MyBase.Columns("CompanyPhysicalState")
            Me.columnCompanyPhysicalZip = MyBase.Columns("CompanyPhysicalZip")
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnCompanyBankAcct = MyBase.Columns("CompanyBankAcct")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
            Me.columnCompanyIndustrialCode = MyBase.Columns("CompanyIndustrialCode")
            Me.columnPaid1 = MyBase.Columns("Paid1")
            Me.columnPaid2 = MyBase.Columns("Paid2")
            Me.columnPaid3 = MyBase.Columns("Paid3")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid12 = MyBase.Columns("Paid12")
            Me.columnPaid13 = MyBase.Columns("Paid13")
            Me.columnAmendedDate = MyBase.Columns("AmendedDate")
            Me.columnPaid14 = MyBase.Columns("Paid14")
            Me.columnPaid15A = MyBase.Columns("Paid15A")
            Me.columnPaid15B = MyBase.Columns("Paid15B")
            Me.columnPaid15C = MyBase.Columns("Paid15C")
            Me.columnPaid15D = MyBase.Columns("Paid15D")
            Me.columnPaid15E = MyBase.Columns("Paid15E")
        End Sub

        Private Sub InitClass()
            Me.columnF4807CID = New Global.System.Data.DataColumn("F4807CID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeCode = New Global.System.Data.DataColumn("PayeeCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCode)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnBankAcctNumber = New Global.System.Data.DataColumn("BankAcctNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcctNumber)
            Me.columnoptFormDist = New Global.System.Data.DataColumn("optFormDist", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFormDist)
            Me.columnoptPlan = New Global.System.Data.DataColumn("optPlan", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPlan)
            Me.columnDistributionCode = New Global.System.Data.DataColumn("DistributionCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCode)
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnF4807CAmended = New Global.System.Data.DataColumn("F4807CAmended", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CAmended)
            Me.columnF4807CAmended.DefaultValue = CType(False,Boolean)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyPhysicalAddress1 = New Global.System.Data.DataColumn("CompanyPhysicalAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalAddress1)
            Me.columnCompanyPhysicalAddress2 = New Global.System.Data.DataColumn("CompanyPhysicalAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalAddress2)
            Me.columnCompanyPhysicalCity = New Global.System.Data.DataColumn("CompanyPhysicalCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalCity)
            Me.columnCompanyPhysicalState = New Global.System.Data.DataColumn("CompanyPhysicalState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalState)
            Me.columnCompanyPhysicalZip = New Global.System.Data.DataColumn("CompanyPhysicalZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhysicalZip)
            Me.columnCompanyPhone = New Global.System.Data.DataColumn("CompanyPhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhone)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnCompanyBankAcct = New Global.System.Data.DataColumn("CompanyBankAcct", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyBankAcct)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnCompanyPIN = New Global.System.Data.DataColumn("CompanyPIN", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPIN)
            Me.columnCompanyIndustrialCode = New Global.System.Data.DataColumn("CompanyIndustrialCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIndustrialCode)
            Me.columnPaid1 = New Global.System.Data.DataColumn("Paid1", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1)
            Me.columnPaid1.DefaultValue = CType(0D,Decimal)
            Me.columnPaid2 = New Global.System.Data.DataColumn("Paid2", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2)
            Me.columnPaid2.DefaultValue = CType(0D,Decimal)
            Me.columnPaid3 = New Global.System.Data.DataColumn("Paid3", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3)
            Me.columnPaid3.DefaultValue = CType(0D,Decimal)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid4.DefaultValue = CType(0D,Decimal)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid5.DefaultValue = CType(0D,Decimal)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid6.DefaultValue = CType(0D,Decimal)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid7.DefaultValue = CType(0D,Decimal)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid8.DefaultValue = CType(0D,Decimal)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid9.DefaultValue = CType(0D,Decimal)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid10.DefaultValue = CType(0D,Decimal)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid11.DefaultValue = CType(0D,Decimal)
            Me.columnPaid12 = New Global.System.Data.DataColumn("Paid12", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12)
            Me.columnPaid12.DefaultValue = CType(0D,Decimal)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
            Me.columnPaid13.DefaultValue = CType(0D,Decimal)
            Me.columnAmendedDate = New Global.System.Data.DataColumn("AmendedDate", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmendedDate)
            Me.columnPaid14 = New Global.System.Data.DataColumn("Paid14", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14)
            Me.columnPaid14.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15A = New Global.System.Data.DataColumn("Paid15A", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15A)
            Me.columnPaid15A.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15B = New Global.System.Data.DataColumn("Paid15B", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15B)
            Me.columnPaid15B.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15C = New Global.System.Data.DataColumn("Paid15C", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15C)
            Me.columnPaid15C.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15D = New Global.System.Data.DataColumn("Paid15D", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15D)
            Me.columnPaid15D.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15E = New Global.System.Data.DataColumn("Paid15E", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15E)
            Me.columnPaid15E.DefaultValue = CType(0D,Decimal)
        End Sub

        Public Function NewtblElectronicFilingRow() As tblElectronicFilingRow
            Return CType(Me.NewRow,tblElectronicFilingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblElectronicFilingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblElectronicFilingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblElectronicFilingRowChanged(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblElectronicFilingRowChanging(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblElectronicFilingRowDeleted(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblElectronicFilingRowDeleting(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub

        Public Sub RemovetblElectronicFilingRow(ByVal row As tblElectronicFilingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblElectronicFilingRow
        Inherits Global.System.Data.DataRow

        Private tabletblElectronicFiling As tblElectronicFilingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblElectronicFiling = CType(Me.Table,tblElectronicFilingDataTable)
        End Sub

        Public Property F4807CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4807CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CID' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4807CIDColumn) = value
            End Set
        End Property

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

        Public Property BankAcctNumber() As String
            Get
                If Me.IsBankAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.BankAcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.BankAcctNumberColumn) = value
            End Set
        End Property

        Public Property optFormDist() As Integer
            Get
                If Me.IsNull(Me.tabletblElectronicFiling.optFormDistColumn) Then Return 0 'read as 0, so validation flags it
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.optFormDistColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFormDist' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.optFormDistColumn) = value
            End Set
        End Property

        Public Property optPlan() As Integer
            Get
                If Me.IsNull(Me.tabletblElectronicFiling.optPlanColumn) Then Return 0 'read as 0, so validation flags it
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.optPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPlan' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.optPlanColumn) = value
            End Set
        End Property

        Public Property DistributionCode() As String
            Get
                If Me.IsDistributionCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.DistributionCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.DistributionCodeColumn) = value
            End Set
        End Property

        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ControlNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ControlNumberColumn) = value
            End Set
        End Property

        Public Property F4807CAmended() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4807CAmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CAmended' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4807CAmendedColumn) = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyNameColumn) = value
            End Set
        End Property

        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyIDNumberColumn) = value
            End Set
        End Property

        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalAddress1Column) = value
            End Set
        End Property

        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalAddress2Column) = value
            End Set
        End Property

        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalCityColumn) = value
            End Set
        End Property

        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalStateColumn) = value
            End Set
        End Property

        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalZipColumn) = value
            End Set
        End Property

        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsCompanyPhysicalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column) = value
            End Set
        End Property

        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsCompanyPhysicalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column) = value
            End Set
        End Property

        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsCompanyPhysicalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn) = value
            End Set
        End Property

        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsCompanyPhysicalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn) = value
            End Set
        End Property

        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsCompanyPhysicalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn) = value
            End Set
        End Property

        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhoneColumn) = value
            End Set
        End Property

        Public Property CompanyTypeofBusiness() As String
            Get
                If Me.IsCompanyTypeofBusinessNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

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

        Public Property Paid1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid1' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid1Column) = value
            End Set
        End Property

        Public Property Paid2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid2' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid2Column) = value
            End Set
        End Property

        Public Property Paid3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid3' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid3Column) = value
            End Set
        End Property

        Public Property Paid4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid8Column) = value
            End Set
        End Property

        Public Property Paid9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid9Column) = value
            End Set
        End Property

        Public Property Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid10Column) = value
            End Set
        End Property

        Public Property Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid11Column) = value
            End Set
        End Property

        Public Property Paid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid12' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid12Column) = value
            End Set
        End Property

        Public Property Paid13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid13Column) = value
            End Set
        End Property

        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.AmendedDateColumn) = value
            End Set
        End Property

        Public Property Paid14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid14' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid14Column) = value
            End Set
        End Property

        Public Property Paid15A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid15AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15A' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid15AColumn) = value
            End Set
        End Property

        Public Property Paid15B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid15BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15B' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid15BColumn) = value
            End Set
        End Property

        Public Property Paid15C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid15CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15C' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid15CColumn) = value
            End Set
        End Property

        Public Property Paid15D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid15DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15D' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid15DColumn) = value
            End Set
        End Property

        Public Property Paid15E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Paid15EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15E' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Paid15EColumn) = value
            End Set
        End Property

        Public Function IsF4807CIDNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4807CIDColumn)
        End Function

        Public Sub SetF4807CIDNull()
            Me(Me.tabletblElectronicFiling.F4807CIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.EntityIDColumn)
        End Function

        Public Sub SetEntityIDNull()
            Me(Me.tabletblElectronicFiling.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeIDColumn)
        End Function

        Public Sub SetPayeeIDNull()
            Me(Me.tabletblElectronicFiling.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblElectronicFiling.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblElectronicFiling.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeCodeColumn)
        End Function

        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblElectronicFiling.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeAddress1Column)
        End Function

        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblElectronicFiling.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeAddress2Column)
        End Function

        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblElectronicFiling.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeCityColumn)
        End Function

        Public Sub SetPayeeCityNull()
            Me(Me.tabletblElectronicFiling.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeStateColumn)
        End Function

        Public Sub SetPayeeStateNull()
            Me(Me.tabletblElectronicFiling.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeZipColumn)
        End Function

        Public Sub SetPayeeZipNull()
            Me(Me.tabletblElectronicFiling.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.TypeOfBusinessColumn)
        End Function

        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblElectronicFiling.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBankAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.BankAcctNumberColumn)
        End Function

        Public Sub SetBankAcctNumberNull()
            Me(Me.tabletblElectronicFiling.BankAcctNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptFormDistNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.optFormDistColumn)
        End Function

        Public Sub SetoptFormDistNull()
            Me(Me.tabletblElectronicFiling.optFormDistColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptPlanNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.optPlanColumn)
        End Function

        Public Sub SetoptPlanNull()
            Me(Me.tabletblElectronicFiling.optPlanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.DistributionCodeColumn)
        End Function

        Public Sub SetDistributionCodeNull()
            Me(Me.tabletblElectronicFiling.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ControlNumberColumn)
        End Function

        Public Sub SetControlNumberNull()
            Me(Me.tabletblElectronicFiling.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4807CAmendedColumn)
        End Function

        Public Sub SetF4807CAmendedNull()
            Me(Me.tabletblElectronicFiling.F4807CAmendedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyNameColumn)
        End Function

        Public Sub SetCompanyNameNull()
            Me(Me.tabletblElectronicFiling.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyIDNumberColumn)
        End Function

        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblElectronicFiling.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalAddress1Column)
        End Function

        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblElectronicFiling.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalAddress2Column)
        End Function

        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblElectronicFiling.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalCityColumn)
        End Function

        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblElectronicFiling.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalStateColumn)
        End Function

        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblElectronicFiling.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPostalZipColumn)
        End Function

        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblElectronicFiling.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column)
        End Function

        Public Sub SetCompanyPhysicalAddress1Null()
            Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column)
        End Function

        Public Sub SetCompanyPhysicalAddress2Null()
            Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn)
        End Function

        Public Sub SetCompanyPhysicalCityNull()
            Me(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn)
        End Function

        Public Sub SetCompanyPhysicalStateNull()
            Me(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn)
        End Function

        Public Sub SetCompanyPhysicalZipNull()
            Me(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPhoneColumn)
        End Function

        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblElectronicFiling.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn)
        End Function

        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyTaxYearColumn)
        End Function

        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblElectronicFiling.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyBankAcctColumn)
        End Function

        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblElectronicFiling.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ContactPersonColumn)
        End Function

        Public Sub SetContactPersonNull()
            Me(Me.tabletblElectronicFiling.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ContactPhoneColumn)
        End Function

        Public Sub SetContactPhoneNull()
            Me(Me.tabletblElectronicFiling.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ContactEmailColumn)
        End Function

        Public Sub SetContactEmailNull()
            Me(Me.tabletblElectronicFiling.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPINColumn)
        End Function

        Public Sub SetCompanyPINNull()
            Me(Me.tabletblElectronicFiling.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn)
        End Function

        Public Sub SetCompanyIndustrialCodeNull()
            Me(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid1Column)
        End Function

        Public Sub SetPaid1Null()
            Me(Me.tabletblElectronicFiling.Paid1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid2Column)
        End Function

        Public Sub SetPaid2Null()
            Me(Me.tabletblElectronicFiling.Paid2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid3Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid3Column)
        End Function

        Public Sub SetPaid3Null()
            Me(Me.tabletblElectronicFiling.Paid3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tabletblElectronicFiling.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tabletblElectronicFiling.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tabletblElectronicFiling.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tabletblElectronicFiling.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tabletblElectronicFiling.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid9Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid9Column)
        End Function

        Public Sub SetPaid9Null()
            Me(Me.tabletblElectronicFiling.Paid9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid10Column)
        End Function

        Public Sub SetPaid10Null()
            Me(Me.tabletblElectronicFiling.Paid10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tabletblElectronicFiling.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid12Column)
        End Function

        Public Sub SetPaid12Null()
            Me(Me.tabletblElectronicFiling.Paid12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid13Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid13Column)
        End Function

        Public Sub SetPaid13Null()
            Me(Me.tabletblElectronicFiling.Paid13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.AmendedDateColumn)
        End Function

        Public Sub SetAmendedDateNull()
            Me(Me.tabletblElectronicFiling.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid14Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid14Column)
        End Function

        Public Sub SetPaid14Null()
            Me(Me.tabletblElectronicFiling.Paid14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ANull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid15AColumn)
        End Function

        Public Sub SetPaid15ANull()
            Me(Me.tabletblElectronicFiling.Paid15AColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15BNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid15BColumn)
        End Function

        Public Sub SetPaid15BNull()
            Me(Me.tabletblElectronicFiling.Paid15BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15CNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid15CColumn)
        End Function

        Public Sub SetPaid15CNull()
            Me(Me.tabletblElectronicFiling.Paid15CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15DNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid15DColumn)
        End Function

        Public Sub SetPaid15DNull()
            Me(Me.tabletblElectronicFiling.Paid15DColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ENull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.Paid15EColumn)
        End Function

        Public Sub SetPaid15ENull()
            Me(Me.tabletblElectronicFiling.Paid15EColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblElectronicFilingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblElectronicFilingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblElectronicFilingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblElectronicFilingRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblF4807C_NoCorrDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4807C_NoCorrRow)

        Private columnPayeeID As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZip As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnAcctNumber As Global.System.Data.DataColumn
        Private columnF4807CID As Global.System.Data.DataColumn
        Private columnoptFormDist As Global.System.Data.DataColumn
        Private columnoptPlan As Global.System.Data.DataColumn
        Private columnDistributionCode As Global.System.Data.DataColumn
        Private columnAccountID As Global.System.Data.DataColumn
        Private columnControlNo As Global.System.Data.DataColumn
        Private columnPaid1 As Global.System.Data.DataColumn
        Private columnPaid2 As Global.System.Data.DataColumn
        Private columnPaid3 As Global.System.Data.DataColumn
        Private columnPaid4 As Global.System.Data.DataColumn
        Private columnPaid5 As Global.System.Data.DataColumn
        Private columnPaid6 As Global.System.Data.DataColumn
        Private columnPaid7 As Global.System.Data.DataColumn
        Private columnPaid8 As Global.System.Data.DataColumn
        Private columnPaid9 As Global.System.Data.DataColumn
        Private columnPaid10 As Global.System.Data.DataColumn
        Private columnPaid11 As Global.System.Data.DataColumn
        Private columnPaid12 As Global.System.Data.DataColumn
        Private columnPaid13 As Global.System.Data.DataColumn
        Private columnPaid14 As Global.System.Data.DataColumn
        Private columnPaid15A As Global.System.Data.DataColumn
        Private columnPaid15B As Global.System.Data.DataColumn
        Private columnPaid15C As Global.System.Data.DataColumn
        Private columnPaid15D As Global.System.Data.DataColumn
        Private columnPaid15E As Global.System.Data.DataColumn
        Private columnSelected As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4807C_NoCorr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property

        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property

        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property

        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property

        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property

        Public ReadOnly Property AcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctNumber
            End Get
        End Property

        Public ReadOnly Property F4807CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4807CID
            End Get
        End Property

        Public ReadOnly Property optFormDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFormDist
            End Get
        End Property

        Public ReadOnly Property optPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptPlan
            End Get
        End Property

        Public ReadOnly Property DistributionCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistributionCode
            End Get
        End Property

        Public ReadOnly Property AccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountID
            End Get
        End Property

        Public ReadOnly Property ControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNo
            End Get
        End Property

        Public ReadOnly Property Paid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid1
            End Get
        End Property

        Public ReadOnly Property Paid2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid2
            End Get
        End Property

        Public ReadOnly Property Paid3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid3
            End Get
        End Property

        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property

        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property

        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property

        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property

        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property

        Public ReadOnly Property Paid9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid9
            End Get
        End Property

        Public ReadOnly Property Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid10
            End Get
        End Property

        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property

        Public ReadOnly Property Paid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid12
            End Get
        End Property

        Public ReadOnly Property Paid13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid13
            End Get
        End Property

        Public ReadOnly Property Paid14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid14
            End Get
        End Property

        Public ReadOnly Property Paid15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15A
            End Get
        End Property

        Public ReadOnly Property Paid15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15B
            End Get
        End Property

        Public ReadOnly Property Paid15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15C
            End Get
        End Property

        Public ReadOnly Property Paid15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15D
            End Get
        End Property

        Public ReadOnly Property Paid15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid15E
            End Get
        End Property

        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4807C_NoCorrRow
            Get
                Return CType(Me.Rows(index),tblF4807C_NoCorrRow)
            End Get
        End Property

        Public Event tblF4807C_NoCorrRowChanging As tblF4807C_NoCorrRowChangeEventHandler
        Public Event tblF4807C_NoCorrRowChanged As tblF4807C_NoCorrRowChangeEventHandler
        Public Event tblF4807C_NoCorrRowDeleting As tblF4807C_NoCorrRowChangeEventHandler
        Public Event tblF4807C_NoCorrRowDeleted As tblF4807C_NoCorrRowChangeEventHandler

        Public Overloads Sub AddtblF4807C_NoCorrRow(ByVal row As tblF4807C_NoCorrRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4807C_NoCorrDataTable = CType(MyBase.Clone,tblF4807C_NoCorrDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4807C_NoCorrDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZip = MyBase.Columns("PayeeZip")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnAcctNumber = MyBase.Columns("AcctNumber")
            Me.columnF4807CID = MyBase.Columns("F4807CID")
            Me.columnoptFormDist = MyBase.Columns("optFormDist")
            Me.columnoptPlan = MyBase.Columns("optPlan")
            Me.columnDistributionCode = MyBase.Columns("DistributionCode")
            Me.columnAccountID = MyBase.Columns("AccountID")
            Me.columnControlNo = MyBase.Columns("ControlNo")
            Me.columnPaid1 = MyBase.Columns("Paid1")
            Me.columnPaid2 = MyBase.Columns("Paid2")
            Me.columnPaid3 = MyBase.Columns("Paid3")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid9 = MyBase.Columns("Paid9")
            Me.columnPaid10 = MyBase.Columns("Paid10")
            Me.columnPaid11 = MyBase.Columns("Paid11")
            Me.columnPaid12 = MyBase.Columns("Paid12")
            Me.columnPaid13 = MyBase.Columns("Paid13")
            Me.columnPaid14 = MyBase.Columns("Paid14")
            Me.columnPaid15A = MyBase.Columns("Paid15A")
            Me.columnPaid15B = MyBase.Columns("Paid15B")
            Me.columnPaid15C = MyBase.Columns("Paid15C")
            Me.columnPaid15D = MyBase.Columns("Paid15D")
            Me.columnPaid15E = MyBase.Columns("Paid15E")
            Me.columnSelected = MyBase.Columns("Selected")
        End Sub

        Private Sub InitClass()
            Me.columnPayeeID = New Global.System.Data.DataColumn("PayeeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnPayeeAddress1 = New Global.System.Data.DataColumn("PayeeAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress1)
            Me.columnPayeeAddress2 = New Global.System.Data.DataColumn("PayeeAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeAddress2)
            Me.columnPayeeCity = New Global.System.Data.DataColumn("PayeeCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeCity)
            Me.columnPayeeState = New Global.System.Data.DataColumn("PayeeState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeState)
            Me.columnPayeeZip = New Global.System.Data.DataColumn("PayeeZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeZip)
            Me.columnTypeOfBusiness = New Global.System.Data.DataColumn("TypeOfBusiness", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusiness)
            Me.columnAcctNumber = New Global.System.Data.DataColumn("AcctNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctNumber)
            Me.columnF4807CID = New Global.System.Data.DataColumn("F4807CID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4807CID)
            Me.columnoptFormDist = New Global.System.Data.DataColumn("optFormDist", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFormDist)
            Me.columnoptPlan = New Global.System.Data.DataColumn("optPlan", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPlan)
            Me.columnDistributionCode = New Global.System.Data.DataColumn("DistributionCode", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionCode)
            Me.columnAccountID = New Global.System.Data.DataColumn("AccountID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountID)
            Me.columnControlNo = New Global.System.Data.DataColumn("ControlNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNo)
            Me.columnPaid1 = New Global.System.Data.DataColumn("Paid1", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid1)
            Me.columnPaid1.DefaultValue = CType(0D,Decimal)
            Me.columnPaid2 = New Global.System.Data.DataColumn("Paid2", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid2)
            Me.columnPaid2.DefaultValue = CType(0D,Decimal)
            Me.columnPaid3 = New Global.System.Data.DataColumn("Paid3", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid3)
            Me.columnPaid3.DefaultValue = CType(0D,Decimal)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid4.DefaultValue = CType(0D,Decimal)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid5.DefaultValue = CType(0D,Decimal)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid6.DefaultValue = CType(0D,Decimal)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid7.DefaultValue = CType(0D,Decimal)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid8.DefaultValue = CType(0D,Decimal)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid9.DefaultValue = CType(0D,Decimal)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid10.DefaultValue = CType(0D,Decimal)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid11.DefaultValue = CType(0D,Decimal)
            Me.columnPaid12 = New Global.System.Data.DataColumn("Paid12", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid12)
            Me.columnPaid12.DefaultValue = CType(0D,Decimal)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
            Me.columnPaid13.DefaultValue = CType(0D,Decimal)
            Me.columnPaid14 = New Global.System.Data.DataColumn("Paid14", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid14)
            Me.columnPaid14.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15A = New Global.System.Data.DataColumn("Paid15A", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15A)
            Me.columnPaid15A.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15B = New Global.System.Data.DataColumn("Paid15B", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15B)
            Me.columnPaid15B.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15C = New Global.System.Data.DataColumn("Paid15C", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15C)
            Me.columnPaid15C.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15D = New Global.System.Data.DataColumn("Paid15D", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15D)
            Me.columnPaid15D.DefaultValue = CType(0D,Decimal)
            Me.columnPaid15E = New Global.System.Data.DataColumn("Paid15E", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid15E)
            Me.columnPaid15E.DefaultValue = CType(0D,Decimal)
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnSelected.DefaultValue = CType(False,Boolean)
        End Sub

        Public Function NewtblF4807C_NoCorrRow() As tblF4807C_NoCorrRow
            Return CType(Me.NewRow,tblF4807C_NoCorrRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4807C_NoCorrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4807C_NoCorrRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4807C_NoCorrRowChanged(Me, New tblF4807C_NoCorrRowChangeEvent(CType(e.Row,tblF4807C_NoCorrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4807C_NoCorrRowChanging(Me, New tblF4807C_NoCorrRowChangeEvent(CType(e.Row,tblF4807C_NoCorrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4807C_NoCorrRowDeleted(Me, New tblF4807C_NoCorrRowChangeEvent(CType(e.Row,tblF4807C_NoCorrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4807C_NoCorrRowDeleting(Me, New tblF4807C_NoCorrRowChangeEvent(CType(e.Row,tblF4807C_NoCorrRow), e.Action))
        End Sub

        Public Sub RemovetblF4807C_NoCorrRow(ByVal row As tblF4807C_NoCorrRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF4807C_NoCorrRow
        Inherits Global.System.Data.DataRow

        Private tabletblF4807C_NoCorr As tblF4807C_NoCorrDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4807C_NoCorr = CType(Me.Table,tblF4807C_NoCorrDataTable)
        End Sub

        Public Property PayeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.PayeeIDColumn) = value
            End Set
        End Property

        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.NameColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.PayeeAddress1Column) = value
            End Set
        End Property

        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.PayeeAddress2Column) = value
            End Set
        End Property

        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.PayeeCityColumn) = value
            End Set
        End Property

        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.PayeeStateColumn) = value
            End Set
        End Property

        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.PayeeZipColumn) = value
            End Set
        End Property

        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.TypeOfBusinessColumn) = value
            End Set
        End Property

        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.AcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.AcctNumberColumn) = value
            End Set
        End Property

        Public Property F4807CID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.F4807CIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807CID' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.F4807CIDColumn) = value
            End Set
        End Property

        Public Property optFormDist() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.optFormDistColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFormDist' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.optFormDistColumn) = value
            End Set
        End Property

        Public Property optPlan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.optPlanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPlan' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.optPlanColumn) = value
            End Set
        End Property

        Public Property DistributionCode() As String
            Get
                If Me.IsDistributionCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.DistributionCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.DistributionCodeColumn) = value
            End Set
        End Property

        Public Property AccountID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.AccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountID' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.AccountIDColumn) = value
            End Set
        End Property

        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF4807C_NoCorr.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.ControlNoColumn) = value
            End Set
        End Property

        Public Property Paid1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid1' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid1Column) = value
            End Set
        End Property

        Public Property Paid2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid2' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid2Column) = value
            End Set
        End Property

        Public Property Paid3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid3' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid3Column) = value
            End Set
        End Property

        Public Property Paid4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid8Column) = value
            End Set
        End Property

        Public Property Paid9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid9Column) = value
            End Set
        End Property

        Public Property Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid10Column) = value
            End Set
        End Property

        Public Property Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid11Column) = value
            End Set
        End Property

        Public Property Paid12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid12' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid12Column) = value
            End Set
        End Property

        Public Property Paid13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid13Column) = value
            End Set
        End Property

        Public Property Paid14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid14' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid14Column) = value
            End Set
        End Property

        Public Property Paid15A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid15AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15A' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid15AColumn) = value
            End Set
        End Property

        Public Property Paid15B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid15BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15B' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid15BColumn) = value
            End Set
        End Property

        Public Property Paid15C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid15CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15C' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid15CColumn) = value
            End Set
        End Property

        Public Property Paid15D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid15DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15D' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid15DColumn) = value
            End Set
        End Property

        Public Property Paid15E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.Paid15EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid15E' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.Paid15EColumn) = value
            End Set
        End Property

        Public Property Selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF4807C_NoCorr.SelectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Selected' in table 'tblF4807C_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4807C_NoCorr.SelectedColumn) = value
            End Set
        End Property

        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.PayeeIDColumn)
        End Function

        Public Sub SetPayeeIDNull()
            Me(Me.tabletblF4807C_NoCorr.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tabletblF4807C_NoCorr.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.SocialSecurityNoColumn)
        End Function

        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblF4807C_NoCorr.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.PayeeAddress1Column)
        End Function

        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblF4807C_NoCorr.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.PayeeAddress2Column)
        End Function

        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblF4807C_NoCorr.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.PayeeCityColumn)
        End Function

        Public Sub SetPayeeCityNull()
            Me(Me.tabletblF4807C_NoCorr.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.PayeeStateColumn)
        End Function

        Public Sub SetPayeeStateNull()
            Me(Me.tabletblF4807C_NoCorr.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.PayeeZipColumn)
        End Function

        Public Sub SetPayeeZipNull()
            Me(Me.tabletblF4807C_NoCorr.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.TypeOfBusinessColumn)
        End Function

        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblF4807C_NoCorr.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.AcctNumberColumn)
        End Function

        Public Sub SetAcctNumberNull()
            Me(Me.tabletblF4807C_NoCorr.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsF4807CIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.F4807CIDColumn)
        End Function

        Public Sub SetF4807CIDNull()
            Me(Me.tabletblF4807C_NoCorr.F4807CIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptFormDistNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.optFormDistColumn)
        End Function

        Public Sub SetoptFormDistNull()
            Me(Me.tabletblF4807C_NoCorr.optFormDistColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsoptPlanNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.optPlanColumn)
        End Function

        Public Sub SetoptPlanNull()
            Me(Me.tabletblF4807C_NoCorr.optPlanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDistributionCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.DistributionCodeColumn)
        End Function

        Public Sub SetDistributionCodeNull()
            Me(Me.tabletblF4807C_NoCorr.DistributionCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAccountIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.AccountIDColumn)
        End Function

        Public Sub SetAccountIDNull()
            Me(Me.tabletblF4807C_NoCorr.AccountIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.ControlNoColumn)
        End Function

        Public Sub SetControlNoNull()
            Me(Me.tabletblF4807C_NoCorr.ControlNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid1Column)
        End Function

        Public Sub SetPaid1Null()
            Me(Me.tabletblF4807C_NoCorr.Paid1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid2Column)
        End Function

        Public Sub SetPaid2Null()
            Me(Me.tabletblF4807C_NoCorr.Paid2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid3Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid3Column)
        End Function

        Public Sub SetPaid3Null()
            Me(Me.tabletblF4807C_NoCorr.Paid3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tabletblF4807C_NoCorr.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tabletblF4807C_NoCorr.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tabletblF4807C_NoCorr.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tabletblF4807C_NoCorr.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tabletblF4807C_NoCorr.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid9Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid9Column)
        End Function

        Public Sub SetPaid9Null()
            Me(Me.tabletblF4807C_NoCorr.Paid9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid10Column)
        End Function

        Public Sub SetPaid10Null()
            Me(Me.tabletblF4807C_NoCorr.Paid10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tabletblF4807C_NoCorr.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid12Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid12Column)
        End Function

        Public Sub SetPaid12Null()
            Me(Me.tabletblF4807C_NoCorr.Paid12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid13Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid13Column)
        End Function

        Public Sub SetPaid13Null()
            Me(Me.tabletblF4807C_NoCorr.Paid13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid14Null() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid14Column)
        End Function

        Public Sub SetPaid14Null()
            Me(Me.tabletblF4807C_NoCorr.Paid14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid15AColumn)
        End Function

        Public Sub SetPaid15ANull()
            Me(Me.tabletblF4807C_NoCorr.Paid15AColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid15BColumn)
        End Function

        Public Sub SetPaid15BNull()
            Me(Me.tabletblF4807C_NoCorr.Paid15BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid15CColumn)
        End Function

        Public Sub SetPaid15CNull()
            Me(Me.tabletblF4807C_NoCorr.Paid15CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid15DColumn)
        End Function

        Public Sub SetPaid15DNull()
            Me(Me.tabletblF4807C_NoCorr.Paid15DColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid15ENull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.Paid15EColumn)
        End Function

        Public Sub SetPaid15ENull()
            Me(Me.tabletblF4807C_NoCorr.Paid15EColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSelectedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4807C_NoCorr.SelectedColumn)
        End Function

        Public Sub SetSelectedNull()
            Me(Me.tabletblF4807C_NoCorr.SelectedColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblF4807C_NoCorrRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblF4807C_NoCorrRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF4807C_NoCorrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF4807C_NoCorrRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSummaryRow)

        Private columnFormCount As Global.System.Data.DataColumn
        Private columnPaid4 As Global.System.Data.DataColumn
        Private columnPaid5 As Global.System.Data.DataColumn
        Private columnPaid6 As Global.System.Data.DataColumn
        Private columnPaid7 As Global.System.Data.DataColumn
        Private columnPaid8 As Global.System.Data.DataColumn
        Private columnPaid11 As Global.System.Data.DataColumn
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        Private columnCompanyTaxYear As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property FormCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormCount
            End Get
        End Property

        Public ReadOnly Property Paid4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid4
            End Get
        End Property

        Public ReadOnly Property Paid5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid5
            End Get
        End Property

        Public ReadOnly Property Paid6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid6
            End Get
        End Property

        Public ReadOnly Property Paid7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid7
            End Get
        End Property

        Public ReadOnly Property Paid8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid8
            End Get
        End Property

        Public ReadOnly Property Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid11
            End Get
        End Property

        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property

        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblSummaryRow
            Get
                Return CType(Me.Rows(index),tblSummaryRow)
            End Get
        End Property

        Public Event tblSummaryRowChanging As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowChanged As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowDeleting As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowDeleted As tblSummaryRowChangeEventHandler

        Public Overloads Sub AddtblSummaryRow(ByVal row As tblSummaryRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummaryDataTable = CType(MyBase.Clone,tblSummaryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummaryDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFormCount = MyBase.Columns("FormCount")
            Me.columnPaid4 = MyBase.Columns("Paid4")
            Me.columnPaid5 = MyBase.Columns("Paid5")
            Me.columnPaid6 = MyBase.Columns("Paid6")
            Me.columnPaid7 = MyBase.Columns("Paid7")
            Me.columnPaid8 = MyBase.Columns("Paid8")
            Me.columnPaid11 = MyBase.Columns("Paid11")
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

        Private Sub InitClass()
            Me.columnFormCount = New Global.System.Data.DataColumn("FormCount", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormCount)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid4.DefaultValue = CType(0D,Decimal)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid5.DefaultValue = CType(0D,Decimal)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid6.DefaultValue = CType(0D,Decimal)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid7.DefaultValue = CType(0D,Decimal)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid8.DefaultValue = CType(0D,Decimal)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid11.DefaultValue = CType(0D,Decimal)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
        End Sub

        Public Function NewtblSummaryRow() As tblSummaryRow
            Return CType(Me.NewRow,tblSummaryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSummaryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSummaryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSummaryRowChanged(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSummaryRowChanging(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSummaryRowDeleted(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSummaryRowDeleting(Me, New tblSummaryRowChangeEvent(CType(e.Row,tblSummaryRow), e.Action))
        End Sub

        Public Sub RemovetblSummaryRow(ByVal row As tblSummaryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSummaryRow
        Inherits Global.System.Data.DataRow

        Private tabletblSummary As tblSummaryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary = CType(Me.Table,tblSummaryDataTable)
        End Sub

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

        Public Property Paid4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Paid4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Paid4Column) = value
            End Set
        End Property

        Public Property Paid5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Paid5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Paid5Column) = value
            End Set
        End Property

        Public Property Paid6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Paid6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Paid6Column) = value
            End Set
        End Property

        Public Property Paid7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Paid7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Paid7Column) = value
            End Set
        End Property

        Public Property Paid8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Paid8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Paid8Column) = value
            End Set
        End Property

        Public Property Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.Paid11Column) = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyNameColumn) = value
            End Set
        End Property

        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyIDNumberColumn) = value
            End Set
        End Property

        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress1Column) = value
            End Set
        End Property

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

        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalCityColumn) = value
            End Set
        End Property

        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalStateColumn) = value
            End Set
        End Property

        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalZipColumn) = value
            End Set
        End Property

        Public Property CompanyTypeofBusiness() As String
            Get
                If Me.IsCompanyTypeofBusinessNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyTypeofBusinessColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTaxYearColumn) = value
            End Set
        End Property

        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.FormCountColumn)
        End Function

        Public Sub SetFormCountNull()
            Me(Me.tabletblSummary.FormCountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid4Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.Paid4Column)
        End Function

        Public Sub SetPaid4Null()
            Me(Me.tabletblSummary.Paid4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid5Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.Paid5Column)
        End Function

        Public Sub SetPaid5Null()
            Me(Me.tabletblSummary.Paid5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid6Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.Paid6Column)
        End Function

        Public Sub SetPaid6Null()
            Me(Me.tabletblSummary.Paid6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid7Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.Paid7Column)
        End Function

        Public Sub SetPaid7Null()
            Me(Me.tabletblSummary.Paid7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid8Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.Paid8Column)
        End Function

        Public Sub SetPaid8Null()
            Me(Me.tabletblSummary.Paid8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaid11Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.Paid11Column)
        End Function

        Public Sub SetPaid11Null()
            Me(Me.tabletblSummary.Paid11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyNameColumn)
        End Function

        Public Sub SetCompanyNameNull()
            Me(Me.tabletblSummary.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyIDNumberColumn)
        End Function

        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblSummary.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress1Column)
        End Function

        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblSummary.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress2Column)
        End Function

        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblSummary.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalCityColumn)
        End Function

        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblSummary.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalStateColumn)
        End Function

        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblSummary.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalZipColumn)
        End Function

        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblSummary.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyTypeofBusinessColumn)
        End Function

        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblSummary.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyTaxYearColumn)
        End Function

        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblSummary.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSummaryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSummaryRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblSummaryRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblControlNumbersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblControlNumbersRow)

        Private columnControlFormID As Global.System.Data.DataColumn
        Private columnControlForm As Global.System.Data.DataColumn
        Private columnControlPrefix As Global.System.Data.DataColumn
        Private columnControlFrom As Global.System.Data.DataColumn
        Private columnControlTo As Global.System.Data.DataColumn
        Private columnControlMax As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblControlNumbers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property ControlFormIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFormID
            End Get
        End Property

        Public ReadOnly Property ControlFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlForm
            End Get
        End Property

        Public ReadOnly Property ControlPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlPrefix
            End Get
        End Property

        Public ReadOnly Property ControlFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFrom
            End Get
        End Property

        Public ReadOnly Property ControlToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlTo
            End Get
        End Property

        Public ReadOnly Property ControlMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlMax
            End Get
        End Property

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblControlNumbersRow
            Get
                Return CType(Me.Rows(index),tblControlNumbersRow)
            End Get
        End Property

        Public Event tblControlNumbersRowChanging As tblControlNumbersRowChangeEventHandler
        Public Event tblControlNumbersRowChanged As tblControlNumbersRowChangeEventHandler
        Public Event tblControlNumbersRowDeleting As tblControlNumbersRowChangeEventHandler
        Public Event tblControlNumbersRowDeleted As tblControlNumbersRowChangeEventHandler

        Public Overloads Sub AddtblControlNumbersRow(ByVal row As tblControlNumbersRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByControlFormID(ByVal ControlFormID As Integer) As tblControlNumbersRow
            Return CType(Me.Rows.Find(New Object() {ControlFormID}),tblControlNumbersRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblControlNumbersDataTable = CType(MyBase.Clone,tblControlNumbersDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblControlNumbersDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnControlFormID = MyBase.Columns("ControlFormID")
            Me.columnControlForm = MyBase.Columns("ControlForm")
            Me.columnControlPrefix = MyBase.Columns("ControlPrefix")
            Me.columnControlFrom = MyBase.Columns("ControlFrom")
            Me.columnControlTo = MyBase.Columns("ControlTo")
            Me.columnControlMax = MyBase.Columns("ControlMax")
            Me.columnEntityID = MyBase.Columns("EntityID")
        End Sub

        Private Sub InitClass()
            Me.columnControlFormID = New Global.System.Data.DataColumn("ControlFormID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFormID)
            Me.columnControlForm = New Global.System.Data.DataColumn("ControlForm", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlForm)
            Me.columnControlPrefix = New Global.System.Data.DataColumn("ControlPrefix", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPrefix)
            Me.columnControlFrom = New Global.System.Data.DataColumn("ControlFrom", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFrom)
            Me.columnControlTo = New Global.System.Data.DataColumn("ControlTo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlTo)
            Me.columnControlMax = New Global.System.Data.DataColumn("ControlMax", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlMax)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControlFormID}, true))
            Me.columnControlFormID.AutoIncrement = true
            Me.columnControlFormID.AutoIncrementSeed = -1
            Me.columnControlFormID.AutoIncrementStep = -1
            Me.columnControlFormID.AllowDBNull = false
            Me.columnControlFormID.Unique = true
        End Sub

        Public Function NewtblControlNumbersRow() As tblControlNumbersRow
            Return CType(Me.NewRow,tblControlNumbersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblControlNumbersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblControlNumbersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblControlNumbersRowChanged(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblControlNumbersRowChanging(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblControlNumbersRowDeleted(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblControlNumbersRowDeleting(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub

        Public Sub RemovetblControlNumbersRow(ByVal row As tblControlNumbersRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblControlNumbersRow
        Inherits Global.System.Data.DataRow

        Private tabletblControlNumbers As tblControlNumbersDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblControlNumbers = CType(Me.Table,tblControlNumbersDataTable)
        End Sub

        Public Property ControlFormID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.ControlFormIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFormID' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFormIDColumn) = value
            End Set
        End Property

        Public Property ControlForm() As String
            Get
                If Me.IsControlFormNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblControlNumbers.ControlFormColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFormColumn) = value
            End Set
        End Property

        Public Property ControlPrefix() As String
            Get
                If Me.IsControlPrefixNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblControlNumbers.ControlPrefixColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlPrefixColumn) = value
            End Set
        End Property

        Public Property ControlFrom() As String
            Get
                If Me.IsControlFromNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblControlNumbers.ControlFromColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFromColumn) = value
            End Set
        End Property

        Public Property ControlTo() As String
            Get
                If Me.IsControlToNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblControlNumbers.ControlToColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlToColumn) = value
            End Set
        End Property

        Public Property ControlMax() As String
            Get
                If Me.IsControlMaxNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblControlNumbers.ControlMaxColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlMaxColumn) = value
            End Set
        End Property

        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.EntityIDColumn) = value
            End Set
        End Property

        Public Function IsControlFormNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlFormColumn)
        End Function

        Public Sub SetControlFormNull()
            Me(Me.tabletblControlNumbers.ControlFormColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlPrefixColumn)
        End Function

        Public Sub SetControlPrefixNull()
            Me(Me.tabletblControlNumbers.ControlPrefixColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlFromNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlFromColumn)
        End Function

        Public Sub SetControlFromNull()
            Me(Me.tabletblControlNumbers.ControlFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlToNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlToColumn)
        End Function

        Public Sub SetControlToNull()
            Me(Me.tabletblControlNumbers.ControlToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlMaxColumn)
        End Function

        Public Sub SetControlMaxNull()
            Me(Me.tabletblControlNumbers.ControlMaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.EntityIDColumn)
        End Function

        Public Sub SetEntityIDNull()
            Me(Me.tabletblControlNumbers.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblControlNumbersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblControlNumbersRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblControlNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblControlNumbersRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class CNtoAssignDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CNtoAssignDTRow)

        Private columnCNRangeID As Global.System.Data.DataColumn
        Private columnControlNumber As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CNtoAssignDT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property CNRangeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNRangeID
            End Get
        End Property

        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As CNtoAssignDTRow
            Get
                Return CType(Me.Rows(index),CNtoAssignDTRow)
            End Get
        End Property

        Public Event CNtoAssignDTRowChanging As CNtoAssignDTRowChangeEventHandler
        Public Event CNtoAssignDTRowChanged As CNtoAssignDTRowChangeEventHandler
        Public Event CNtoAssignDTRowDeleting As CNtoAssignDTRowChangeEventHandler
        Public Event CNtoAssignDTRowDeleted As CNtoAssignDTRowChangeEventHandler

        Public Overloads Sub AddCNtoAssignDTRow(ByVal row As CNtoAssignDTRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CNtoAssignDTDataTable = CType(MyBase.Clone,CNtoAssignDTDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CNtoAssignDTDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCNRangeID = MyBase.Columns("CNRangeID")
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
        End Sub

        Private Sub InitClass()
            Me.columnCNRangeID = New Global.System.Data.DataColumn("CNRangeID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNRangeID)
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
        End Sub

        Public Function NewCNtoAssignDTRow() As CNtoAssignDTRow
            Return CType(Me.NewRow,CNtoAssignDTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CNtoAssignDTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CNtoAssignDTRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CNtoAssignDTRowChanged(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CNtoAssignDTRowChanging(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CNtoAssignDTRowDeleted(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CNtoAssignDTRowDeleting(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub

        Public Sub RemoveCNtoAssignDTRow(ByVal row As CNtoAssignDTRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CNtoAssignDTRow
        Inherits Global.System.Data.DataRow

        Private tableCNtoAssignDT As CNtoAssignDTDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCNtoAssignDT = CType(Me.Table,CNtoAssignDTDataTable)
        End Sub

        Public Property CNRangeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCNtoAssignDT.CNRangeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNRangeID' in table 'CNtoAssignDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCNtoAssignDT.CNRangeIDColumn) = value
            End Set
        End Property

        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableCNtoAssignDT.ControlNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tableCNtoAssignDT.ControlNumberColumn) = value
            End Set
        End Property

        Public Function IsCNRangeIDNull() As Boolean
            Return Me.IsNull(Me.tableCNtoAssignDT.CNRangeIDColumn)
        End Function

        Public Sub SetCNRangeIDNull()
            Me(Me.tableCNtoAssignDT.CNRangeIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tableCNtoAssignDT.ControlNumberColumn)
        End Function

        Public Sub SetControlNumberNull()
            Me(Me.tableCNtoAssignDT.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class CNtoAssignDTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CNtoAssignDTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CNtoAssignDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CNtoAssignDTRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblSortSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSortSettingsRow)

        Private columnSortSettingID As Global.System.Data.DataColumn
        Private columnTableName As Global.System.Data.DataColumn
        Private columnFieldName As Global.System.Data.DataColumn
        Private columnSortOrder As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property SortSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortSettingID
            End Get
        End Property

        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property

        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property

        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsRow)
            End Get
        End Property

        Public Event tblSortSettingsRowChanging As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowChanged As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowDeleting As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowDeleted As tblSortSettingsRowChangeEventHandler

        Public Overloads Sub AddtblSortSettingsRow(ByVal row As tblSortSettingsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySortSettingID(ByVal SortSettingID As Integer) As tblSortSettingsRow
            Return CType(Me.Rows.Find(New Object() {SortSettingID}),tblSortSettingsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsDataTable = CType(MyBase.Clone,tblSortSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnSortSettingID = New Global.System.Data.DataColumn("SortSettingID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortSettingID)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSortSettingID}, true))
            Me.columnSortSettingID.AutoIncrement = true
            Me.columnSortSettingID.AutoIncrementSeed = -1
            Me.columnSortSettingID.AutoIncrementStep = -1
            Me.columnSortSettingID.AllowDBNull = false
            Me.columnSortSettingID.Unique = true
        End Sub

        Public Function NewtblSortSettingsRow() As tblSortSettingsRow
            Return CType(Me.NewRow,tblSortSettingsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSortSettingsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSortSettingsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSortSettingsRowChanged(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSortSettingsRowChanging(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSortSettingsRowDeleted(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSortSettingsRowDeleting(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub

        Public Sub RemovetblSortSettingsRow(ByVal row As tblSortSettingsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSortSettingsRow
        Inherits Global.System.Data.DataRow

        Private tabletblSortSettings As tblSortSettingsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettings = CType(Me.Table,tblSortSettingsDataTable)
        End Sub

        Public Property SortSettingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.SortSettingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortSettingID' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.SortSettingIDColumn) = value
            End Set
        End Property

        Public Property TableName() As String
            Get
                If Me.IsTableNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSortSettings.TableNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSortSettings.TableNameColumn) = value
            End Set
        End Property

        Public Property FieldName() As String
            Get
                If Me.IsFieldNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSortSettings.FieldNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSortSettings.FieldNameColumn) = value
            End Set
        End Property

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

        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSortSettings.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSortSettings.DescriptionColumn) = value
            End Set
        End Property

        Public Function IsTableNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.TableNameColumn)
        End Function

        Public Sub SetTableNameNull()
            Me(Me.tabletblSortSettings.TableNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFieldNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.FieldNameColumn)
        End Function

        Public Sub SetFieldNameNull()
            Me(Me.tabletblSortSettings.FieldNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSortOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.SortOrderColumn)
        End Function

        Public Sub SetSortOrderNull()
            Me(Me.tabletblSortSettings.SortOrderColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.DescriptionColumn)
        End Function

        Public Sub SetDescriptionNull()
            Me(Me.tabletblSortSettings.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSortSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSortSettingsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblSortSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblSortSettingsRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBasicInfoRow)

        Private columnEntityID As Global.System.Data.DataColumn
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        Private columnCompanyPhone As Global.System.Data.DataColumn
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        Private columnCompanyBankAcct As Global.System.Data.DataColumn
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        Private columnContactPerson As Global.System.Data.DataColumn
        Private columnContactPhone As Global.System.Data.DataColumn
        Private columnContactEmail As Global.System.Data.DataColumn
        Private columnCompanyPIN As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblBasicInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property

        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property

        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property

        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property

        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property

        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property

        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property

        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property

        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property

        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property

        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property

        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property

        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property

        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblBasicInfoRow
            Get
                Return CType(Me.Rows(index),tblBasicInfoRow)
            End Get
        End Property

        Public Event tblBasicInfoRowChanging As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowChanged As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowDeleting As tblBasicInfoRowChangeEventHandler
        Public Event tblBasicInfoRowDeleted As tblBasicInfoRowChangeEventHandler

        Public Overloads Sub AddtblBasicInfoRow(ByVal row As tblBasicInfoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByEntityID(ByVal EntityID As Integer) As tblBasicInfoRow
            Return CType(Me.Rows.Find(New Object() {EntityID}),tblBasicInfoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBasicInfoDataTable = CType(MyBase.Clone,tblBasicInfoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBasicInfoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyPhone = MyBase.Columns("CompanyPhone")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnCompanyBankAcct = MyBase.Columns("CompanyBankAcct")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnCompanyPIN = MyBase.Columns("CompanyPIN")
        End Sub

        Private Sub InitClass()
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyPhone = New Global.System.Data.DataColumn("CompanyPhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPhone)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyBankAcct = New Global.System.Data.DataColumn("CompanyBankAcct", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyBankAcct)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnCompanyPIN = New Global.System.Data.DataColumn("CompanyPIN", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPIN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEntityID}, true))
            Me.columnEntityID.AutoIncrement = true
            Me.columnEntityID.AutoIncrementSeed = -1
            Me.columnEntityID.AutoIncrementStep = -1
            Me.columnEntityID.AllowDBNull = false
            Me.columnEntityID.Unique = true
        End Sub

        Public Function NewtblBasicInfoRow() As tblBasicInfoRow
            Return CType(Me.NewRow,tblBasicInfoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBasicInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBasicInfoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBasicInfoRowChanged(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBasicInfoRowChanging(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBasicInfoRowDeleted(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBasicInfoRowDeleting(Me, New tblBasicInfoRowChangeEvent(CType(e.Row,tblBasicInfoRow), e.Action))
        End Sub

        Public Sub RemovetblBasicInfoRow(ByVal row As tblBasicInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblBasicInfoRow
        Inherits Global.System.Data.DataRow

        Private tabletblBasicInfo As tblBasicInfoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBasicInfo = CType(Me.Table,tblBasicInfoDataTable)
        End Sub

        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.EntityIDColumn) = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyNameColumn) = value
            End Set
        End Property

        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = value
            End Set
        End Property

        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = value
            End Set
        End Property

        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = value
            End Set
        End Property

        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = value
            End Set
        End Property

        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = value
            End Set
        End Property

        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = value
            End Set
        End Property

        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = value
            End Set
        End Property

        Public Property CompanyTypeofBusiness() As String
            Get
                If Me.IsCompanyTypeofBusinessNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = value
            End Set
        End Property

        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = value
            End Set
        End Property

        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = value
            End Set
        End Property

        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPersonColumn) = value
            End Set
        End Property

        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPhoneColumn) = value
            End Set
        End Property

        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactEmailColumn) = value
            End Set
        End Property

        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBasicInfo.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPINColumn) = value
            End Set
        End Property

        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyNameColumn)
        End Function

        Public Sub SetCompanyNameNull()
            Me(Me.tabletblBasicInfo.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIDNumberColumn)
        End Function

        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress1Column)
        End Function

        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress2Column)
        End Function

        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalCityColumn)
        End Function

        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalStateColumn)
        End Function

        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalZipColumn)
        End Function

        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhoneColumn)
        End Function

        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn)
        End Function

        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyBankAcctColumn)
        End Function

        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTaxYearColumn)
        End Function

        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPersonColumn)
        End Function

        Public Sub SetContactPersonNull()
            Me(Me.tabletblBasicInfo.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPhoneColumn)
        End Function

        Public Sub SetContactPhoneNull()
            Me(Me.tabletblBasicInfo.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactEmailColumn)
        End Function

        Public Sub SetContactEmailNull()
            Me(Me.tabletblBasicInfo.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPINColumn)
        End Function

        Public Sub SetCompanyPINNull()
            Me(Me.tabletblBasicInfo.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblBasicInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblBasicInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblBasicInfoRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class FormTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormTypesRow)

        Private columnFormType As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FormTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property FormTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormType
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FormTypesRow
            Get
                Return CType(Me.Rows(index),FormTypesRow)
            End Get
        End Property

        Public Event FormTypesRowChanging As FormTypesRowChangeEventHandler
        Public Event FormTypesRowChanged As FormTypesRowChangeEventHandler
        Public Event FormTypesRowDeleting As FormTypesRowChangeEventHandler
        Public Event FormTypesRowDeleted As FormTypesRowChangeEventHandler

        Public Overloads Sub AddFormTypesRow(ByVal row As FormTypesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FormTypesDataTable = CType(MyBase.Clone,FormTypesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormTypesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFormType = MyBase.Columns("FormType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnFormType = New Global.System.Data.DataColumn("FormType", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub

        Public Function NewFormTypesRow() As FormTypesRow
            Return CType(Me.NewRow,FormTypesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormTypesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormTypesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FormTypesRowChanged(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FormTypesRowChanging(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FormTypesRowDeleted(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FormTypesRowDeleting(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub

        Public Sub RemoveFormTypesRow(ByVal row As FormTypesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FormTypesRow
        Inherits Global.System.Data.DataRow

        Private tableFormTypes As FormTypesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormTypes = CType(Me.Table,FormTypesDataTable)
        End Sub

        Public Property FormType() As String
            Get
                If Me.IsFormTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableFormTypes.FormTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFormTypes.FormTypeColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableFormTypes.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFormTypes.DescriptionColumn) = value
            End Set
        End Property

        Public Function IsFormTypeNull() As Boolean
            Return Me.IsNull(Me.tableFormTypes.FormTypeColumn)
        End Function

        Public Sub SetFormTypeNull()
            Me(Me.tableFormTypes.FormTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFormTypes.DescriptionColumn)
        End Function

        Public Sub SetDescriptionNull()
            Me(Me.tableFormTypes.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class FormTypesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FormTypesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FormTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FormTypesRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblTypeOfBusinessDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTypeOfBusinessRow)

        Private columnTypeOfBusinessID As Global.System.Data.DataColumn
        Private columnTypeOfBusinessDesc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblTypeOfBusiness"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property TypeOfBusinessIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusinessID
            End Get
        End Property

        Public ReadOnly Property TypeOfBusinessDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusinessDesc
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblTypeOfBusinessRow
            Get
                Return CType(Me.Rows(index),tblTypeOfBusinessRow)
            End Get
        End Property

        Public Event tblTypeOfBusinessRowChanging As tblTypeOfBusinessRowChangeEventHandler
        Public Event tblTypeOfBusinessRowChanged As tblTypeOfBusinessRowChangeEventHandler
        Public Event tblTypeOfBusinessRowDeleting As tblTypeOfBusinessRowChangeEventHandler
        Public Event tblTypeOfBusinessRowDeleted As tblTypeOfBusinessRowChangeEventHandler

        Public Overloads Sub AddtblTypeOfBusinessRow(ByVal row As tblTypeOfBusinessRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTypeOfBusinessDataTable = CType(MyBase.Clone,tblTypeOfBusinessDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTypeOfBusinessDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTypeOfBusinessID = MyBase.Columns("TypeOfBusinessID")
            Me.columnTypeOfBusinessDesc = MyBase.Columns("TypeOfBusinessDesc")
        End Sub

        Private Sub InitClass()
            Me.columnTypeOfBusinessID = New Global.System.Data.DataColumn("TypeOfBusinessID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusinessID)
            Me.columnTypeOfBusinessDesc = New Global.System.Data.DataColumn("TypeOfBusinessDesc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfBusinessDesc)
        End Sub

        Public Function NewtblTypeOfBusinessRow() As tblTypeOfBusinessRow
            Return CType(Me.NewRow,tblTypeOfBusinessRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTypeOfBusinessRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTypeOfBusinessRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTypeOfBusinessRowChanged(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row,tblTypeOfBusinessRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTypeOfBusinessRowChanging(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row,tblTypeOfBusinessRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTypeOfBusinessRowDeleted(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row,tblTypeOfBusinessRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTypeOfBusinessRowDeleting(Me, New tblTypeOfBusinessRowChangeEvent(CType(e.Row,tblTypeOfBusinessRow), e.Action))
        End Sub

        Public Sub RemovetblTypeOfBusinessRow(ByVal row As tblTypeOfBusinessRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTypeOfBusinessRow
        Inherits Global.System.Data.DataRow

        Private tabletblTypeOfBusiness As tblTypeOfBusinessDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTypeOfBusiness = CType(Me.Table,tblTypeOfBusinessDataTable)
        End Sub

        Public Property TypeOfBusinessID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusinessID' in table 'tblTypeOfBusiness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn) = value
            End Set
        End Property

        Public Property TypeOfBusinessDesc() As String
            Get
                If Me.IsTypeOfBusinessDescNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn) = value
            End Set
        End Property

        Public Function IsTypeOfBusinessIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn)
        End Function

        Public Sub SetTypeOfBusinessIDNull()
            Me(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTypeOfBusinessDescNull() As Boolean
            Return Me.IsNull(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn)
        End Function

        Public Sub SetTypeOfBusinessDescNull()
            Me(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTypeOfBusinessRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTypeOfBusinessRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblTypeOfBusinessRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblTypeOfBusinessRow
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
