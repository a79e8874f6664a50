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

    Private tabletblF499R2W2 As tblF499R2W2DataTable

    Private tabletblEmployees As tblEmployeesDataTable

    Private tabletblBasicInfo As tblBasicInfoDataTable

    Private tabletblF499R2W2GridView As tblF499R2W2GridViewDataTable

    Private tabletblRptF499R2W2 As tblRptF499R2W2DataTable

    Private tabletblSumF499R2W2 As tblSumF499R2W2DataTable

    Private tabletblSortSettings As tblSortSettingsDataTable

    Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable

    Private tabletblControlNumbers As tblControlNumbersDataTable

    Private tableCNtoAssignDT As CNtoAssignDTDataTable

    Private tabletblExportF499R2W2 As tblExportF499R2W2DataTable

    Private tableExportF499R2W2Layout As ExportF499R2W2LayoutDataTable

    Private tableExportF499R2W2HaciendaLayout As ExportF499R2W2HaciendaLayoutDataTable

    Private tabletblEmployeesNoW2 As tblEmployeesNoW2DataTable

        Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

        Public ReadOnly Property tblF499R2W2() As tblF499R2W2DataTable
        Get
            Return Me.tabletblF499R2W2
        End Get
    End Property

        Public ReadOnly Property tblEmployees() As tblEmployeesDataTable
        Get
            Return Me.tabletblEmployees
        End Get
    End Property

        Public ReadOnly Property tblBasicInfo() As tblBasicInfoDataTable
        Get
            Return Me.tabletblBasicInfo
        End Get
    End Property

        Public ReadOnly Property tblF499R2W2GridView() As tblF499R2W2GridViewDataTable
        Get
            Return Me.tabletblF499R2W2GridView
        End Get
    End Property

        Public ReadOnly Property tblRptF499R2W2() As tblRptF499R2W2DataTable
        Get
            Return Me.tabletblRptF499R2W2
        End Get
    End Property

        Public ReadOnly Property tblSumF499R2W2() As tblSumF499R2W2DataTable
        Get
            Return Me.tabletblSumF499R2W2
        End Get
    End Property

        Public ReadOnly Property tblSortSettings() As tblSortSettingsDataTable
        Get
            Return Me.tabletblSortSettings
        End Get
    End Property

        Public ReadOnly Property tblSortSettingsTemp() As tblSortSettingsTempDataTable
        Get
            Return Me.tabletblSortSettingsTemp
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

        Public ReadOnly Property tblExportF499R2W2() As tblExportF499R2W2DataTable
        Get
            Return Me.tabletblExportF499R2W2
        End Get
    End Property

        Public ReadOnly Property ExportF499R2W2Layout() As ExportF499R2W2LayoutDataTable
        Get
            Return Me.tableExportF499R2W2Layout
        End Get
    End Property

        Public ReadOnly Property ExportF499R2W2HaciendaLayout() As ExportF499R2W2HaciendaLayoutDataTable
        Get
            Return Me.tableExportF499R2W2HaciendaLayout
        End Get
    End Property

        Public ReadOnly Property tblEmployeesNoW2() As tblEmployeesNoW2DataTable
        Get
            Return Me.tabletblEmployeesNoW2
        End Get
    End Property

        Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClientData = CType(MyBase.Clone,dsClientData)
        cln.InitVars
        Return cln
    End Function

        Friend Sub InitVars()
        Me.tabletblF499R2W2 = CType(MyBase.Tables("tblF499R2W2"),tblF499R2W2DataTable)
        If (Not (Me.tabletblF499R2W2) Is Nothing) Then
            Me.tabletblF499R2W2.InitVars
        End If
        Me.tabletblEmployees = CType(MyBase.Tables("tblEmployees"),tblEmployeesDataTable)
        If (Not (Me.tabletblEmployees) Is Nothing) Then
            Me.tabletblEmployees.InitVars
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (Not (Me.tabletblBasicInfo) Is Nothing) Then
            Me.tabletblBasicInfo.InitVars
        End If
        Me.tabletblF499R2W2GridView = CType(MyBase.Tables("tblF499R2W2GridView"),tblF499R2W2GridViewDataTable)
        If (Not (Me.tabletblF499R2W2GridView) Is Nothing) Then
            Me.tabletblF499R2W2GridView.InitVars
        End If
        Me.tabletblRptF499R2W2 = CType(MyBase.Tables("tblRptF499R2W2"),tblRptF499R2W2DataTable)
        If (Not (Me.tabletblRptF499R2W2) Is Nothing) Then
            Me.tabletblRptF499R2W2.InitVars
        End If
        Me.tabletblSumF499R2W2 = CType(MyBase.Tables("tblSumF499R2W2"),tblSumF499R2W2DataTable)
        If (Not (Me.tabletblSumF499R2W2) Is Nothing) Then
            Me.tabletblSumF499R2W2.InitVars
        End If
        Me.tabletblSortSettings = CType(MyBase.Tables("tblSortSettings"),tblSortSettingsDataTable)
        If (Not (Me.tabletblSortSettings) Is Nothing) Then
            Me.tabletblSortSettings.InitVars
        End If
        Me.tabletblSortSettingsTemp = CType(MyBase.Tables("tblSortSettingsTemp"),tblSortSettingsTempDataTable)
        If (Not (Me.tabletblSortSettingsTemp) Is Nothing) Then
            Me.tabletblSortSettingsTemp.InitVars
        End If
        Me.tabletblControlNumbers = CType(MyBase.Tables("tblControlNumbers"),tblControlNumbersDataTable)
        If (Not (Me.tabletblControlNumbers) Is Nothing) Then
            Me.tabletblControlNumbers.InitVars
        End If
        Me.tableCNtoAssignDT = CType(MyBase.Tables("CNtoAssignDT"),CNtoAssignDTDataTable)
        If (Not (Me.tableCNtoAssignDT) Is Nothing) Then
            Me.tableCNtoAssignDT.InitVars
        End If
        Me.tabletblExportF499R2W2 = CType(MyBase.Tables("tblExportF499R2W2"),tblExportF499R2W2DataTable)
        If (Not (Me.tabletblExportF499R2W2) Is Nothing) Then
            Me.tabletblExportF499R2W2.InitVars
        End If
        Me.tableExportF499R2W2Layout = CType(MyBase.Tables("ExportF499R2W2Layout"),ExportF499R2W2LayoutDataTable)
        If (Not (Me.tableExportF499R2W2Layout) Is Nothing) Then
            Me.tableExportF499R2W2Layout.InitVars
        End If
        Me.tableExportF499R2W2HaciendaLayout = CType(MyBase.Tables("ExportF499R2W2HaciendaLayout"),ExportF499R2W2HaciendaLayoutDataTable)
        If (Not (Me.tableExportF499R2W2HaciendaLayout) Is Nothing) Then
            Me.tableExportF499R2W2HaciendaLayout.InitVars
        End If
        Me.tabletblEmployeesNoW2 = CType(MyBase.Tables("tblEmployeesNoW2"),tblEmployeesNoW2DataTable)
        If (Not (Me.tabletblEmployeesNoW2) Is Nothing) Then
            Me.tabletblEmployeesNoW2.InitVars
        End If
    End Sub

        Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.EnforceConstraints = true
        Me.tabletblF499R2W2 = New tblF499R2W2DataTable()
        MyBase.Tables.Add(Me.tabletblF499R2W2)
        Me.tabletblEmployees = New tblEmployeesDataTable()
        MyBase.Tables.Add(Me.tabletblEmployees)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tabletblF499R2W2GridView = New tblF499R2W2GridViewDataTable()
        MyBase.Tables.Add(Me.tabletblF499R2W2GridView)
        Me.tabletblRptF499R2W2 = New tblRptF499R2W2DataTable()
        MyBase.Tables.Add(Me.tabletblRptF499R2W2)
        Me.tabletblSumF499R2W2 = New tblSumF499R2W2DataTable()
        MyBase.Tables.Add(Me.tabletblSumF499R2W2)
        Me.tabletblSortSettings = New tblSortSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettings)
        Me.tabletblSortSettingsTemp = New tblSortSettingsTempDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettingsTemp)
        Me.tabletblControlNumbers = New tblControlNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblControlNumbers)
        Me.tableCNtoAssignDT = New CNtoAssignDTDataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT)
        Me.tabletblExportF499R2W2 = New tblExportF499R2W2DataTable()
        MyBase.Tables.Add(Me.tabletblExportF499R2W2)
        Me.tableExportF499R2W2Layout = New ExportF499R2W2LayoutDataTable()
        MyBase.Tables.Add(Me.tableExportF499R2W2Layout)
        Me.tableExportF499R2W2HaciendaLayout = New ExportF499R2W2HaciendaLayoutDataTable()
        MyBase.Tables.Add(Me.tableExportF499R2W2HaciendaLayout)
        Me.tabletblEmployeesNoW2 = New tblEmployeesNoW2DataTable()
        MyBase.Tables.Add(Me.tabletblEmployeesNoW2)
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblF499R2W2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2W2Row)

        Private columnF499R2W2ID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF499R2W2ControlNumber As Global.System.Data.DataColumn
        Private columnF499R2W2EmployeeID As Global.System.Data.DataColumn
        Private columnF499R2W2DatePenStart As Global.System.Data.DataColumn
        Private columnF499R2W2CostPensionAnnuity As Global.System.Data.DataColumn
        Private columnF499R2W2Wages As Global.System.Data.DataColumn
        Private columnF499R2W2Commissions As Global.System.Data.DataColumn
        Private columnF499R2W2Allowances As Global.System.Data.DataColumn
        Private columnF499R2W2Tips As Global.System.Data.DataColumn
        Private columnF499R2W2ReimbursedExpenses As Global.System.Data.DataColumn
        Private columnF499R2W2TaxWithheld As Global.System.Data.DataColumn
        Private columnF499R2W2RetirementFund As Global.System.Data.DataColumn
        Private columnF499R2W2ContCODAPlans As Global.System.Data.DataColumn
        Private columnF499R2W2SocSecWages As Global.System.Data.DataColumn
        Private columnF499R2W2SocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnF499R2W2MedWagesTips As Global.System.Data.DataColumn
        Private columnF499R2W2SocSecTips As Global.System.Data.DataColumn
        Private columnF499R2W2UncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnF499R2W2UncMedTaxTips As Global.System.Data.DataColumn
        Private columnF499R2W2SalActNO324 As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn
        Private columnGroupCode As Global.System.Data.DataColumn
        Private columnEfiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnEfiledTime As Global.System.Data.DataColumn
        Private columnF499R2W2MedTaxWithheld As Global.System.Data.DataColumn
        Private columnF499R2W2HealthCoverage As Global.System.Data.DataColumn
        Private columnF499R2W2Contributions As Global.System.Data.DataColumn
        Private columnF499R2W2SaveDuplicate As Global.System.Data.DataColumn
        Private columnNoTaxWithheld As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblF499R2W2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property F499R2W2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ID
            End Get
        End Property

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

                Public ReadOnly Property F499R2W2ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ControlNumber
            End Get
        End Property

                Public ReadOnly Property F499R2W2EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2EmployeeID
            End Get
        End Property

                Public ReadOnly Property F499R2W2DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2DatePenStart
            End Get
        End Property

                Public ReadOnly Property F499R2W2CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2CostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property F499R2W2WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Wages
            End Get
        End Property

                Public ReadOnly Property F499R2W2CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Commissions
            End Get
        End Property

                Public ReadOnly Property F499R2W2AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Allowances
            End Get
        End Property

                Public ReadOnly Property F499R2W2TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Tips
            End Get
        End Property

                Public ReadOnly Property F499R2W2ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property F499R2W2TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2TaxWithheld
            End Get
        End Property

                Public ReadOnly Property F499R2W2RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2RetirementFund
            End Get
        End Property

                Public ReadOnly Property F499R2W2ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ContCODAPlans
            End Get
        End Property

                Public ReadOnly Property F499R2W2SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SocSecWages
            End Get
        End Property

                Public ReadOnly Property F499R2W2SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property F499R2W2MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2MedWagesTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SocSecTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2UncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2UncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2SalActNO324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SalActNO324
            End Get
        End Property

                Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

                Public ReadOnly Property GroupCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupCode
            End Get
        End Property

                Public ReadOnly Property EfiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiled
            End Get
        End Property

                Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

                Public ReadOnly Property EfiledTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledTime
            End Get
        End Property

                Public ReadOnly Property F499R2W2MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2MedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property F499R2W2HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2HealthCoverage
            End Get
        End Property

                Public ReadOnly Property F499R2W2ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Contributions
            End Get
        End Property

                Public ReadOnly Property F499R2W2SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SaveDuplicate
            End Get
        End Property

                Public ReadOnly Property NoTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoTaxWithheld
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblF499R2W2Row
            Get
                Return CType(Me.Rows(index),tblF499R2W2Row)
            End Get
        End Property

        Public Event tblF499R2W2RowChanging As tblF499R2W2RowChangeEventHandler

        Public Event tblF499R2W2RowChanged As tblF499R2W2RowChangeEventHandler

        Public Event tblF499R2W2RowDeleting As tblF499R2W2RowChangeEventHandler

        Public Event tblF499R2W2RowDeleted As tblF499R2W2RowChangeEventHandler

                Public Overloads Sub AddtblF499R2W2Row(ByVal row As tblF499R2W2Row)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblF499R2W2Row(ByVal EntityID As Integer, ByVal F499R2W2ControlNumber As String, ByVal F499R2W2EmployeeID As Integer, ByVal F499R2W2DatePenStart As String, ByVal F499R2W2CostPensionAnnuity As Decimal, ByVal F499R2W2Wages As Decimal, ByVal F499R2W2Commissions As Decimal, ByVal F499R2W2Allowances As Decimal, ByVal F499R2W2Tips As Decimal, ByVal F499R2W2ReimbursedExpenses As Decimal, ByVal F499R2W2TaxWithheld As Decimal, ByVal F499R2W2RetirementFund As Decimal, ByVal F499R2W2ContCODAPlans As Decimal, ByVal F499R2W2SocSecWages As Decimal, ByVal F499R2W2SocSecTaxWithheld As Decimal, ByVal F499R2W2MedWagesTips As Decimal, ByVal F499R2W2SocSecTips As Decimal, ByVal F499R2W2UncSocSecTaxTips As Decimal, ByVal F499R2W2UncMedTaxTips As Decimal, ByVal F499R2W2SalActNO324 As Decimal, ByVal ImportID As Integer, ByVal GroupCode As String, ByVal Efiled As Boolean, ByVal EfiledDate As Date, ByVal EfiledTime As Date, ByVal F499R2W2MedTaxWithheld As Decimal, ByVal F499R2W2HealthCoverage As Decimal, ByVal F499R2W2Contributions As Decimal, ByVal F499R2W2SaveDuplicate As Decimal, ByVal NoTaxWithheld As Boolean) As tblF499R2W2Row
            Dim rowtblF499R2W2Row As tblF499R2W2Row = CType(Me.NewRow,tblF499R2W2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, F499R2W2ControlNumber, F499R2W2EmployeeID, F499R2W2DatePenStart, F499R2W2CostPensionAnnuity, F499R2W2Wages, F499R2W2Commissions, F499R2W2Allowances, F499R2W2Tips, F499R2W2ReimbursedExpenses, F499R2W2TaxWithheld, F499R2W2RetirementFund, F499R2W2ContCODAPlans, F499R2W2SocSecWages, F499R2W2SocSecTaxWithheld, F499R2W2MedWagesTips, F499R2W2SocSecTips, F499R2W2UncSocSecTaxTips, F499R2W2UncMedTaxTips, F499R2W2SalActNO324, ImportID, GroupCode, Efiled, EfiledDate, EfiledTime, F499R2W2MedTaxWithheld, F499R2W2HealthCoverage, F499R2W2Contributions, F499R2W2SaveDuplicate, NoTaxWithheld}
            rowtblF499R2W2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF499R2W2Row)
            Return rowtblF499R2W2Row
        End Function

                Public Function FindByF499R2W2ID(ByVal F499R2W2ID As Integer) As tblF499R2W2Row
            Return CType(Me.Rows.Find(New Object() {F499R2W2ID}),tblF499R2W2Row)
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF499R2W2DataTable = CType(MyBase.Clone,tblF499R2W2DataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF499R2W2DataTable()
        End Function

                Friend Sub InitVars()
            Me.columnF499R2W2ID = MyBase.Columns("F499R2W2ID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF499R2W2ControlNumber = MyBase.Columns("F499R2W2ControlNumber")
            Me.columnF499R2W2EmployeeID = MyBase.Columns("F499R2W2EmployeeID")
            Me.columnF499R2W2DatePenStart = MyBase.Columns("F499R2W2DatePenStart")
            Me.columnF499R2W2CostPensionAnnuity = MyBase.Columns("F499R2W2CostPensionAnnuity")
            Me.columnF499R2W2Wages = MyBase.Columns("F499R2W2Wages")
            Me.columnF499R2W2Commissions = MyBase.Columns("F499R2W2Commissions")
            Me.columnF499R2W2Allowances = MyBase.Columns("F499R2W2Allowances")
            Me.columnF499R2W2Tips = MyBase.Columns("F499R2W2Tips")
            Me.columnF499R2W2ReimbursedExpenses = MyBase.Columns("F499R2W2ReimbursedExpenses")
            Me.columnF499R2W2TaxWithheld = MyBase.Columns("F499R2W2TaxWithheld")
            Me.columnF499R2W2RetirementFund = MyBase.Columns("F499R2W2RetirementFund")
            Me.columnF499R2W2ContCODAPlans = MyBase.Columns("F499R2W2ContCODAPlans")
            Me.columnF499R2W2SocSecWages = MyBase.Columns("F499R2W2SocSecWages")
            Me.columnF499R2W2SocSecTaxWithheld = MyBase.Columns("F499R2W2SocSecTaxWithheld")
            Me.columnF499R2W2MedWagesTips = MyBase.Columns("F499R2W2MedWagesTips")
            Me.columnF499R2W2SocSecTips = MyBase.Columns("F499R2W2SocSecTips")
            Me.columnF499R2W2UncSocSecTaxTips = MyBase.Columns("F499R2W2UncSocSecTaxTips")
            Me.columnF499R2W2UncMedTaxTips = MyBase.Columns("F499R2W2UncMedTaxTips")
            Me.columnF499R2W2SalActNO324 = MyBase.Columns("F499R2W2SalActNO324")
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnGroupCode = MyBase.Columns("GroupCode")
            Me.columnEfiled = MyBase.Columns("Efiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnEfiledTime = MyBase.Columns("EfiledTime")
            Me.columnF499R2W2MedTaxWithheld = MyBase.Columns("F499R2W2MedTaxWithheld")
            Me.columnF499R2W2HealthCoverage = MyBase.Columns("F499R2W2HealthCoverage")
            Me.columnF499R2W2Contributions = MyBase.Columns("F499R2W2Contributions")
            Me.columnF499R2W2SaveDuplicate = MyBase.Columns("F499R2W2SaveDuplicate")
            Me.columnNoTaxWithheld = MyBase.Columns("NoTaxWithheld")
        End Sub

                Private Sub InitClass()
            Me.columnF499R2W2ID = New Global.System.Data.DataColumn("F499R2W2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnF499R2W2ControlNumber = New Global.System.Data.DataColumn("F499R2W2ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ControlNumber)
            Me.columnF499R2W2EmployeeID = New Global.System.Data.DataColumn("F499R2W2EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2EmployeeID)
            Me.columnF499R2W2DatePenStart = New Global.System.Data.DataColumn("F499R2W2DatePenStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2DatePenStart)
            Me.columnF499R2W2CostPensionAnnuity = New Global.System.Data.DataColumn("F499R2W2CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2CostPensionAnnuity)
            Me.columnF499R2W2CostPensionAnnuity.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2Wages = New Global.System.Data.DataColumn("F499R2W2Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Wages)
            Me.columnF499R2W2Wages.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2Commissions = New Global.System.Data.DataColumn("F499R2W2Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Commissions)
            Me.columnF499R2W2Commissions.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2Allowances = New Global.System.Data.DataColumn("F499R2W2Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Allowances)
            Me.columnF499R2W2Allowances.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2Tips = New Global.System.Data.DataColumn("F499R2W2Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Tips)
            Me.columnF499R2W2Tips.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2ReimbursedExpenses = New Global.System.Data.DataColumn("F499R2W2ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ReimbursedExpenses)
            Me.columnF499R2W2ReimbursedExpenses.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2TaxWithheld = New Global.System.Data.DataColumn("F499R2W2TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2TaxWithheld)
            Me.columnF499R2W2TaxWithheld.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2RetirementFund = New Global.System.Data.DataColumn("F499R2W2RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2RetirementFund)
            Me.columnF499R2W2RetirementFund.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2ContCODAPlans = New Global.System.Data.DataColumn("F499R2W2ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ContCODAPlans)
            Me.columnF499R2W2ContCODAPlans.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2SocSecWages = New Global.System.Data.DataColumn("F499R2W2SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecWages)
            Me.columnF499R2W2SocSecWages.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2SocSecTaxWithheld = New Global.System.Data.DataColumn("F499R2W2SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecTaxWithheld)
            Me.columnF499R2W2SocSecTaxWithheld.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2MedWagesTips = New Global.System.Data.DataColumn("F499R2W2MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2MedWagesTips)
            Me.columnF499R2W2MedWagesTips.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2SocSecTips = New Global.System.Data.DataColumn("F499R2W2SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecTips)
            Me.columnF499R2W2SocSecTips.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2UncSocSecTaxTips = New Global.System.Data.DataColumn("F499R2W2UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2UncSocSecTaxTips)
            Me.columnF499R2W2UncSocSecTaxTips.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2UncMedTaxTips = New Global.System.Data.DataColumn("F499R2W2UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2UncMedTaxTips)
            Me.columnF499R2W2UncMedTaxTips.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2SalActNO324 = New Global.System.Data.DataColumn("F499R2W2SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SalActNO324)
            Me.columnF499R2W2SalActNO324.DefaultValue = CType(0,Decimal)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnGroupCode = New Global.System.Data.DataColumn("GroupCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupCode)
            Me.columnEfiled = New Global.System.Data.DataColumn("Efiled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiled)
            Me.columnEfiled.DefaultValue = CType(false,Boolean)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnEfiledTime = New Global.System.Data.DataColumn("EfiledTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledTime)
            Me.columnF499R2W2MedTaxWithheld = New Global.System.Data.DataColumn("F499R2W2MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2MedTaxWithheld)
            Me.columnF499R2W2MedTaxWithheld.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2HealthCoverage = New Global.System.Data.DataColumn("F499R2W2HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2HealthCoverage)
            Me.columnF499R2W2HealthCoverage.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2Contributions = New Global.System.Data.DataColumn("F499R2W2Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Contributions)
            Me.columnF499R2W2Contributions.DefaultValue = CType(0,Decimal)
            Me.columnF499R2W2SaveDuplicate = New Global.System.Data.DataColumn("F499R2W2SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SaveDuplicate)
            Me.columnF499R2W2SaveDuplicate.DefaultValue = CType(0,Decimal)
            Me.columnNoTaxWithheld = New Global.System.Data.DataColumn("NoTaxWithheld", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoTaxWithheld)
            Me.columnNoTaxWithheld.DefaultValue = CType(false,Boolean)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnF499R2W2ID}, true))
            Me.columnF499R2W2ID.DefaultValue = CType(0,Integer)
            Me.columnF499R2W2ID.AllowDBNull = false
            Me.columnF499R2W2ID.Unique = true
        End Sub

                Public Function NewtblF499R2W2Row() As tblF499R2W2Row
            Return CType(Me.NewRow,tblF499R2W2Row)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF499R2W2Row(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF499R2W2Row)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF499R2W2RowChanged(Me, New tblF499R2W2RowChangeEvent(CType(e.Row,tblF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF499R2W2RowChanging(Me, New tblF499R2W2RowChangeEvent(CType(e.Row,tblF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF499R2W2RowDeleted(Me, New tblF499R2W2RowChangeEvent(CType(e.Row,tblF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF499R2W2RowDeleting(Me, New tblF499R2W2RowChangeEvent(CType(e.Row,tblF499R2W2Row), e.Action))
        End Sub

                Public Sub RemovetblF499R2W2Row(ByVal row As tblF499R2W2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF499R2W2Row
        Inherits Global.System.Data.DataRow

        Private tabletblF499R2W2 As tblF499R2W2DataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R2W2 = CType(Me.Table,tblF499R2W2DataTable)
        End Sub

                Public Property F499R2W2ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ID' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2IDColumn) = value
            End Set
        End Property

                Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.EntityIDColumn) = value
            End Set
        End Property

                Public Property F499R2W2ControlNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ControlNumber' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2ControlNumberColumn) = value
            End Set
        End Property

                Public Property F499R2W2EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2EmployeeID' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2EmployeeIDColumn) = value
            End Set
        End Property

                Public Property F499R2W2DatePenStart() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2DatePenStart' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2DatePenStartColumn) = value
            End Set
        End Property

                Public Property F499R2W2CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2CostPensionAnnuity' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2CostPensionAnnuityColumn) = value
            End Set
        End Property

                Public Property F499R2W2Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Wages' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2WagesColumn) = value
            End Set
        End Property

                Public Property F499R2W2Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Commissions' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2CommissionsColumn) = value
            End Set
        End Property

                Public Property F499R2W2Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Allowances' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2AllowancesColumn) = value
            End Set
        End Property

                Public Property F499R2W2Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Tips' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2TipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ReimbursedExpenses' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property F499R2W2TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2TaxWithheld' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2TaxWithheldColumn) = value
            End Set
        End Property

                Public Property F499R2W2RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2RetirementFund' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2RetirementFundColumn) = value
            End Set
        End Property

                Public Property F499R2W2ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ContCODAPlans' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property F499R2W2SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SocSecWages' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2SocSecWagesColumn) = value
            End Set
        End Property

                Public Property F499R2W2SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SocSecTaxWithheld' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property F499R2W2MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2MedWagesTips' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2MedWagesTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SocSecTips' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2SocSecTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2UncSocSecTaxTips' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2UncSocSecTaxTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2UncMedTaxTips' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2UncMedTaxTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2SalActNO324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2SalActNO324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SalActNO324' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2SalActNO324Column) = value
            End Set
        End Property

                Public Property ImportID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.ImportIDColumn) = value
            End Set
        End Property

                Public Property GroupCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.GroupCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupCode' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.GroupCodeColumn) = value
            End Set
        End Property

                Public Property Efiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.EfiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efiled' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.EfiledColumn) = value
            End Set
        End Property

                Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.EfiledDateColumn) = value
            End Set
        End Property

                Public Property EfiledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.EfiledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledTime' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.EfiledTimeColumn) = value
            End Set
        End Property

                Public Property F499R2W2MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2MedTaxWithheld' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property F499R2W2HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2HealthCoverage' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2HealthCoverageColumn) = value
            End Set
        End Property

                Public Property F499R2W2Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Contributions' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2ContributionsColumn) = value
            End Set
        End Property

                Public Property F499R2W2SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.F499R2W2SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SaveDuplicate' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.F499R2W2SaveDuplicateColumn) = value
            End Set
        End Property

                Public Property NoTaxWithheld() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2.NoTaxWithheldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoTaxWithheld' in table 'tblF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2.NoTaxWithheldColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblF499R2W2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R2W2RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblF499R2W2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblF499R2W2Row

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblF499R2W2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblF499R2W2Row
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
    Partial Public Class tblEmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEmployeesRow)

        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnPayrollGroupID As Global.System.Data.DataColumn
        Private columnIsActive As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnEmployeeNumber As Global.System.Data.DataColumn
        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnSex As Global.System.Data.DataColumn
        Private columnLicenseNumber As Global.System.Data.DataColumn
        Private columnIsDriver As Global.System.Data.DataColumn
        Private columnCFSECode As Global.System.Data.DataColumn
        Private columnComputeDisability As Global.System.Data.DataColumn
        Private columnIncomeTaxType As Global.System.Data.DataColumn
        Private columnFixedRate As Global.System.Data.DataColumn
        Private columnExemptionType As Global.System.Data.DataColumn
        Private columnFillingType As Global.System.Data.DataColumn
        Private columnExemptionPercent As Global.System.Data.DataColumn
        Private columnNumberOfDependants As Global.System.Data.DataColumn
        Private columnConcesionByDeductionClass As Global.System.Data.DataColumn
        Private columnConcesionByDeductionType As Global.System.Data.DataColumn
        Private columnConcesionByDeductionOptional As Global.System.Data.DataColumn
        Private columnSuplementaryRetirementPlan As Global.System.Data.DataColumn
        Private columnPensionAmount As Global.System.Data.DataColumn
        Private columnCreatedDateTime As Global.System.Data.DataColumn
        Private columnLastModifyDateTime As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblEmployees"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

                Public ReadOnly Property PayrollGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollGroupID
            End Get
        End Property

                Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property EmployeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber
            End Get
        End Property

                Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property

                Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property

                Public ReadOnly Property LastFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFather
            End Get
        End Property

                Public ReadOnly Property LastMotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMother
            End Get
        End Property

                Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

                Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

                Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

                Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

                Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

                Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property

                Public ReadOnly Property LicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseNumber
            End Get
        End Property

                Public ReadOnly Property IsDriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDriver
            End Get
        End Property

                Public ReadOnly Property CFSECodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFSECode
            End Get
        End Property

                Public ReadOnly Property ComputeDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputeDisability
            End Get
        End Property

                Public ReadOnly Property IncomeTaxTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeTaxType
            End Get
        End Property

                Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixedRate
            End Get
        End Property

                Public ReadOnly Property ExemptionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptionType
            End Get
        End Property

                Public ReadOnly Property FillingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingType
            End Get
        End Property

                Public ReadOnly Property ExemptionPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptionPercent
            End Get
        End Property

                Public ReadOnly Property NumberOfDependantsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfDependants
            End Get
        End Property

                Public ReadOnly Property ConcesionByDeductionClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcesionByDeductionClass
            End Get
        End Property

                Public ReadOnly Property ConcesionByDeductionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcesionByDeductionType
            End Get
        End Property

                Public ReadOnly Property ConcesionByDeductionOptionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcesionByDeductionOptional
            End Get
        End Property

                Public ReadOnly Property SuplementaryRetirementPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplementaryRetirementPlan
            End Get
        End Property

                Public ReadOnly Property PensionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionAmount
            End Get
        End Property

                Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property

                Public ReadOnly Property LastModifyDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastModifyDateTime
            End Get
        End Property

                Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblEmployeesRow
            Get
                Return CType(Me.Rows(index),tblEmployeesRow)
            End Get
        End Property

        Public Event tblEmployeesRowChanging As tblEmployeesRowChangeEventHandler

        Public Event tblEmployeesRowChanged As tblEmployeesRowChangeEventHandler

        Public Event tblEmployeesRowDeleting As tblEmployeesRowChangeEventHandler

        Public Event tblEmployeesRowDeleted As tblEmployeesRowChangeEventHandler

                Public Overloads Sub AddtblEmployeesRow(ByVal row As tblEmployeesRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblEmployeesRow(ByVal EntityID As Integer, ByVal PayrollGroupID As Integer, ByVal IsActive As Boolean, ByVal SocialSecurityNo As String, ByVal EmployeeNumber As String, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal Sex As String, ByVal LicenseNumber As String, ByVal IsDriver As Boolean, ByVal CFSECode As String, ByVal ComputeDisability As Boolean, ByVal IncomeTaxType As Short, ByVal FixedRate As Double, ByVal ExemptionType As Short, ByVal FillingType As Integer, ByVal ExemptionPercent As Double, ByVal NumberOfDependants As Short, ByVal ConcesionByDeductionClass As Short, ByVal ConcesionByDeductionType As Short, ByVal ConcesionByDeductionOptional As Decimal, ByVal SuplementaryRetirementPlan As Boolean, ByVal PensionAmount As Decimal, ByVal CreatedDateTime As Date, ByVal LastModifyDateTime As Date, ByVal ImportID As Integer) As tblEmployeesRow
            Dim rowtblEmployeesRow As tblEmployeesRow = CType(Me.NewRow,tblEmployeesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, PayrollGroupID, IsActive, SocialSecurityNo, EmployeeNumber, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode, Sex, LicenseNumber, IsDriver, CFSECode, ComputeDisability, IncomeTaxType, FixedRate, ExemptionType, FillingType, ExemptionPercent, NumberOfDependants, ConcesionByDeductionClass, ConcesionByDeductionType, ConcesionByDeductionOptional, SuplementaryRetirementPlan, PensionAmount, CreatedDateTime, LastModifyDateTime, ImportID}
            rowtblEmployeesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEmployeesRow)
            Return rowtblEmployeesRow
        End Function

                Public Function FindByEmployeeID(ByVal EmployeeID As Integer) As tblEmployeesRow
            Return CType(Me.Rows.Find(New Object() {EmployeeID}),tblEmployeesRow)
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEmployeesDataTable = CType(MyBase.Clone,tblEmployeesDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEmployeesDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayrollGroupID = MyBase.Columns("PayrollGroupID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnLicenseNumber = MyBase.Columns("LicenseNumber")
            Me.columnIsDriver = MyBase.Columns("IsDriver")
            Me.columnCFSECode = MyBase.Columns("CFSECode")
            Me.columnComputeDisability = MyBase.Columns("ComputeDisability")
            Me.columnIncomeTaxType = MyBase.Columns("IncomeTaxType")
            Me.columnFixedRate = MyBase.Columns("FixedRate")
            Me.columnExemptionType = MyBase.Columns("ExemptionType")
            Me.columnFillingType = MyBase.Columns("FillingType")
            Me.columnExemptionPercent = MyBase.Columns("ExemptionPercent")
            Me.columnNumberOfDependants = MyBase.Columns("NumberOfDependants")
            Me.columnConcesionByDeductionClass = MyBase.Columns("ConcesionByDeductionClass")
            Me.columnConcesionByDeductionType = MyBase.Columns("ConcesionByDeductionType")
            Me.columnConcesionByDeductionOptional = MyBase.Columns("ConcesionByDeductionOptional")
            Me.columnSuplementaryRetirementPlan = MyBase.Columns("SuplementaryRetirementPlan")
            Me.columnPensionAmount = MyBase.Columns("PensionAmount")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
            Me.columnLastModifyDateTime = MyBase.Columns("LastModifyDateTime")
            Me.columnImportID = MyBase.Columns("ImportID")
        End Sub

                Private Sub InitClass()
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayrollGroupID = New Global.System.Data.DataColumn("PayrollGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollGroupID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnIsActive.DefaultValue = CType(false,Boolean)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnLastMother = New Global.System.Data.DataColumn("LastMother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMother)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnLicenseNumber = New Global.System.Data.DataColumn("LicenseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNumber)
            Me.columnIsDriver = New Global.System.Data.DataColumn("IsDriver", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDriver)
            Me.columnIsDriver.DefaultValue = CType(false,Boolean)
            Me.columnCFSECode = New Global.System.Data.DataColumn("CFSECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFSECode)
            Me.columnComputeDisability = New Global.System.Data.DataColumn("ComputeDisability", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputeDisability)
            Me.columnComputeDisability.DefaultValue = CType(false,Boolean)
            Me.columnIncomeTaxType = New Global.System.Data.DataColumn("IncomeTaxType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxType)
            Me.columnFixedRate = New Global.System.Data.DataColumn("FixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnExemptionType = New Global.System.Data.DataColumn("ExemptionType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptionType)
            Me.columnFillingType = New Global.System.Data.DataColumn("FillingType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingType)
            Me.columnExemptionPercent = New Global.System.Data.DataColumn("ExemptionPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptionPercent)
            Me.columnNumberOfDependants = New Global.System.Data.DataColumn("NumberOfDependants", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfDependants)
            Me.columnConcesionByDeductionClass = New Global.System.Data.DataColumn("ConcesionByDeductionClass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcesionByDeductionClass)
            Me.columnConcesionByDeductionType = New Global.System.Data.DataColumn("ConcesionByDeductionType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcesionByDeductionType)
            Me.columnConcesionByDeductionOptional = New Global.System.Data.DataColumn("ConcesionByDeductionOptional", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcesionByDeductionOptional)
            Me.columnConcesionByDeductionOptional.DefaultValue = CType(0,Decimal)
            Me.columnSuplementaryRetirementPlan = New Global.System.Data.DataColumn("SuplementaryRetirementPlan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplementaryRetirementPlan)
            Me.columnSuplementaryRetirementPlan.DefaultValue = CType(false,Boolean)
            Me.columnPensionAmount = New Global.System.Data.DataColumn("PensionAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionAmount)
            Me.columnPensionAmount.DefaultValue = CType(0,Decimal)
            Me.columnCreatedDateTime = New Global.System.Data.DataColumn("CreatedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedDateTime)
            Me.columnLastModifyDateTime = New Global.System.Data.DataColumn("LastModifyDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModifyDateTime)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmployeeID}, true))
            Me.columnEmployeeID.DefaultValue = CType(0,Integer)
            Me.columnEmployeeID.AllowDBNull = false
            Me.columnEmployeeID.Unique = true
        End Sub

                Public Function NewtblEmployeesRow() As tblEmployeesRow
            Return CType(Me.NewRow,tblEmployeesRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEmployeesRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEmployeesRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEmployeesRowChanged(Me, New tblEmployeesRowChangeEvent(CType(e.Row,tblEmployeesRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEmployeesRowChanging(Me, New tblEmployeesRowChangeEvent(CType(e.Row,tblEmployeesRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEmployeesRowDeleted(Me, New tblEmployeesRowChangeEvent(CType(e.Row,tblEmployeesRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEmployeesRowDeleting(Me, New tblEmployeesRowChangeEvent(CType(e.Row,tblEmployeesRow), e.Action))
        End Sub

                Public Sub RemovetblEmployeesRow(ByVal row As tblEmployeesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblEmployeesRow
        Inherits Global.System.Data.DataRow

        Private tabletblEmployees As tblEmployeesDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEmployees = CType(Me.Table,tblEmployeesDataTable)
        End Sub

                Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.EmployeeIDColumn) = value
            End Set
        End Property

                Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.EntityIDColumn) = value
            End Set
        End Property

                Public Property PayrollGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.PayrollGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollGroupID' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.PayrollGroupIDColumn) = value
            End Set
        End Property

                Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.IsActiveColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property EmployeeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.EmployeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNumber' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.EmployeeNumberColumn) = value
            End Set
        End Property

                Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.FirstNameColumn) = value
            End Set
        End Property

                Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.MiddleNameColumn) = value
            End Set
        End Property

                Public Property LastFather() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.LastFatherColumn) = value
            End Set
        End Property

                Public Property LastMother() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.LastMotherColumn) = value
            End Set
        End Property

                Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.Address1Column) = value
            End Set
        End Property

                Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.Address2Column) = value
            End Set
        End Property

                Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.CityColumn) = value
            End Set
        End Property

                Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.StateColumn) = value
            End Set
        End Property

                Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ZipCodeColumn) = value
            End Set
        End Property

                Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.SexColumn) = value
            End Set
        End Property

                Public Property LicenseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.LicenseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseNumber' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.LicenseNumberColumn) = value
            End Set
        End Property

                Public Property IsDriver() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.IsDriverColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDriver' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.IsDriverColumn) = value
            End Set
        End Property

                Public Property CFSECode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.CFSECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFSECode' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.CFSECodeColumn) = value
            End Set
        End Property

                Public Property ComputeDisability() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ComputeDisabilityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputeDisability' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ComputeDisabilityColumn) = value
            End Set
        End Property

                Public Property IncomeTaxType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.IncomeTaxTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeTaxType' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.IncomeTaxTypeColumn) = value
            End Set
        End Property

                Public Property FixedRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.FixedRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixedRate' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.FixedRateColumn) = value
            End Set
        End Property

                Public Property ExemptionType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ExemptionTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExemptionType' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ExemptionTypeColumn) = value
            End Set
        End Property

                Public Property FillingType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.FillingTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FillingType' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.FillingTypeColumn) = value
            End Set
        End Property

                Public Property ExemptionPercent() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ExemptionPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExemptionPercent' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ExemptionPercentColumn) = value
            End Set
        End Property

                Public Property NumberOfDependants() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.NumberOfDependantsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfDependants' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.NumberOfDependantsColumn) = value
            End Set
        End Property

                Public Property ConcesionByDeductionClass() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ConcesionByDeductionClassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConcesionByDeductionClass' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ConcesionByDeductionClassColumn) = value
            End Set
        End Property

                Public Property ConcesionByDeductionType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ConcesionByDeductionTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConcesionByDeductionType' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ConcesionByDeductionTypeColumn) = value
            End Set
        End Property

                Public Property ConcesionByDeductionOptional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ConcesionByDeductionOptionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConcesionByDeductionOptional' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ConcesionByDeductionOptionalColumn) = value
            End Set
        End Property

                Public Property SuplementaryRetirementPlan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.SuplementaryRetirementPlanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuplementaryRetirementPlan' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.SuplementaryRetirementPlanColumn) = value
            End Set
        End Property

                Public Property PensionAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.PensionAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PensionAmount' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.PensionAmountColumn) = value
            End Set
        End Property

                Public Property CreatedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.CreatedDateTimeColumn) = value
            End Set
        End Property

                Public Property LastModifyDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.LastModifyDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifyDateTime' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.LastModifyDateTimeColumn) = value
            End Set
        End Property

                Public Property ImportID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployees.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblEmployees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployees.ImportIDColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblEmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEmployeesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblEmployeesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblEmployeesRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblEmployeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblEmployeesRow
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
    Partial Public Class tblBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBasicInfoRow)

        Private columnEntityID As Global.System.Data.DataColumn
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnBusinessName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnEmployerAccountNum As Global.System.Data.DataColumn
        Private columnChofferAccountNum As Global.System.Data.DataColumn
        Private columnPostalAddress1 As Global.System.Data.DataColumn
        Private columnPostalAddress2 As Global.System.Data.DataColumn
        Private columnPostalCity As Global.System.Data.DataColumn
        Private columnPostalState As Global.System.Data.DataColumn
        Private columnPostalZipCode As Global.System.Data.DataColumn
        Private columnPhysicalAddress1 As Global.System.Data.DataColumn
        Private columnPhysicalAddress2 As Global.System.Data.DataColumn
        Private columnPhysicalCity As Global.System.Data.DataColumn
        Private columnPhysicalState As Global.System.Data.DataColumn
        Private columnPhysicalZipCode As Global.System.Data.DataColumn
        Private columnPhoneNumber As Global.System.Data.DataColumn
        Private columnTypeofBusiness As Global.System.Data.DataColumn
        Private columnIndustrialCode As Global.System.Data.DataColumn
        Private columnContactPerson As Global.System.Data.DataColumn
        Private columnContactPhone As Global.System.Data.DataColumn
        Private columnContactEmail As Global.System.Data.DataColumn
        Private columnSpecialistNumber As Global.System.Data.DataColumn
        Private columnPINSocSec As Global.System.Data.DataColumn
        Private columnTypeOfDepositor As Global.System.Data.DataColumn
        Private columnOperClosingDate As Global.System.Data.DataColumn
        Private columnClosingBussInd As Global.System.Data.DataColumn
        Private columnMethodOfNotification As Global.System.Data.DataColumn
        Private columnResubIndicator As Global.System.Data.DataColumn
        Private columnResubWFID As Global.System.Data.DataColumn
        Private columnTaxYear As Global.System.Data.DataColumn
        Private columnPayrollType As Global.System.Data.DataColumn
        Private columnPreparerCode As Global.System.Data.DataColumn
        Private columnEmployerCode As Global.System.Data.DataColumn
        Private columnAccessCode As Global.System.Data.DataColumn
        Private columnMaxSocialSecurity As Global.System.Data.DataColumn
        Private columnMaxSocSecTaxWith As Global.System.Data.DataColumn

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
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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

                Public ReadOnly Property BusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessName
            End Get
        End Property

                Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property

                Public ReadOnly Property EmployerAccountNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerAccountNum
            End Get
        End Property

                Public ReadOnly Property ChofferAccountNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChofferAccountNum
            End Get
        End Property

                Public ReadOnly Property PostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress1
            End Get
        End Property

                Public ReadOnly Property PostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress2
            End Get
        End Property

                Public ReadOnly Property PostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalCity
            End Get
        End Property

                Public ReadOnly Property PostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalState
            End Get
        End Property

                Public ReadOnly Property PostalZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalZipCode
            End Get
        End Property

                Public ReadOnly Property PhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalAddress1
            End Get
        End Property

                Public ReadOnly Property PhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalAddress2
            End Get
        End Property

                Public ReadOnly Property PhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalCity
            End Get
        End Property

                Public ReadOnly Property PhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalState
            End Get
        End Property

                Public ReadOnly Property PhysicalZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalZipCode
            End Get
        End Property

                Public ReadOnly Property PhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property

                Public ReadOnly Property TypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeofBusiness
            End Get
        End Property

                Public ReadOnly Property IndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndustrialCode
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

                Public ReadOnly Property SpecialistNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialistNumber
            End Get
        End Property

                Public ReadOnly Property PINSocSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPINSocSec
            End Get
        End Property

                Public ReadOnly Property TypeOfDepositorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfDepositor
            End Get
        End Property

                Public ReadOnly Property OperClosingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperClosingDate
            End Get
        End Property

                Public ReadOnly Property ClosingBussIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosingBussInd
            End Get
        End Property

                Public ReadOnly Property MethodOfNotificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodOfNotification
            End Get
        End Property

                Public ReadOnly Property ResubIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubIndicator
            End Get
        End Property

                Public ReadOnly Property ResubWFIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubWFID
            End Get
        End Property

                Public ReadOnly Property TaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxYear
            End Get
        End Property

                Public ReadOnly Property PayrollTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollType
            End Get
        End Property

                Public ReadOnly Property PreparerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreparerCode
            End Get
        End Property

                Public ReadOnly Property EmployerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerCode
            End Get
        End Property

                Public ReadOnly Property AccessCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessCode
            End Get
        End Property

                Public ReadOnly Property MaxSocialSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocialSecurity
            End Get
        End Property

                Public ReadOnly Property MaxSocSecTaxWithColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocSecTaxWith
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblBasicInfoRow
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

                Public Overloads Function AddtblBasicInfoRow(ByVal EntityID As Integer, ByVal CompanyName As String, ByVal BusinessName As String, ByVal CompanyIDNumber As String, ByVal EmployerAccountNum As String, ByVal ChofferAccountNum As String, ByVal PostalAddress1 As String, ByVal PostalAddress2 As String, ByVal PostalCity As String, ByVal PostalState As String, ByVal PostalZipCode As String, ByVal PhysicalAddress1 As String, ByVal PhysicalAddress2 As String, ByVal PhysicalCity As String, ByVal PhysicalState As String, ByVal PhysicalZipCode As String, ByVal PhoneNumber As String, ByVal TypeofBusiness As Integer, ByVal IndustrialCode As String, ByVal ContactPerson As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal SpecialistNumber As String, ByVal PINSocSec As String, ByVal TypeOfDepositor As Integer, ByVal OperClosingDate As String, ByVal ClosingBussInd As Boolean, ByVal MethodOfNotification As Integer, ByVal ResubIndicator As Integer, ByVal ResubWFID As String, ByVal TaxYear As String, ByVal PayrollType As Integer, ByVal PreparerCode As String, ByVal EmployerCode As String, ByVal AccessCode As String, ByVal MaxSocialSecurity As Decimal, ByVal MaxSocSecTaxWith As Decimal) As tblBasicInfoRow
            Dim rowtblBasicInfoRow As tblBasicInfoRow = CType(Me.NewRow,tblBasicInfoRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, CompanyName, BusinessName, CompanyIDNumber, EmployerAccountNum, ChofferAccountNum, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, PhysicalAddress1, PhysicalAddress2, PhysicalCity, PhysicalState, PhysicalZipCode, PhoneNumber, TypeofBusiness, IndustrialCode, ContactPerson, ContactPhone, ContactEmail, SpecialistNumber, PINSocSec, TypeOfDepositor, OperClosingDate, ClosingBussInd, MethodOfNotification, ResubIndicator, ResubWFID, TaxYear, PayrollType, PreparerCode, EmployerCode, AccessCode, MaxSocialSecurity, MaxSocSecTaxWith}
            rowtblBasicInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBasicInfoRow)
            Return rowtblBasicInfoRow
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
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnEmployerAccountNum = MyBase.Columns("EmployerAccountNum")
            Me.columnChofferAccountNum = MyBase.Columns("ChofferAccountNum")
            Me.columnPostalAddress1 = MyBase.Columns("PostalAddress1")
            Me.columnPostalAddress2 = MyBase.Columns("PostalAddress2")
            Me.columnPostalCity = MyBase.Columns("PostalCity")
            Me.columnPostalState = MyBase.Columns("PostalState")
            Me.columnPostalZipCode = MyBase.Columns("PostalZipCode")
            Me.columnPhysicalAddress1 = MyBase.Columns("PhysicalAddress1")
            Me.columnPhysicalAddress2 = MyBase.Columns("PhysicalAddress2")
            Me.columnPhysicalCity = MyBase.Columns("PhysicalCity")
            Me.columnPhysicalState = MyBase.Columns("PhysicalState")
            Me.columnPhysicalZipCode = MyBase.Columns("PhysicalZipCode")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnTypeofBusiness = MyBase.Columns("TypeofBusiness")
            Me.columnIndustrialCode = MyBase.Columns("IndustrialCode")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnSpecialistNumber = MyBase.Columns("SpecialistNumber")
            Me.columnPINSocSec = MyBase.Columns("PINSocSec")
            Me.columnTypeOfDepositor = MyBase.Columns("TypeOfDepositor")
            Me.columnOperClosingDate = MyBase.Columns("OperClosingDate")
            Me.columnClosingBussInd = MyBase.Columns("ClosingBussInd")
            Me.columnMethodOfNotification = MyBase.Columns("MethodOfNotification")
            Me.columnResubIndicator = MyBase.Columns("ResubIndicator")
            Me.columnResubWFID = MyBase.Columns("ResubWFID")
            Me.columnTaxYear = MyBase.Columns("TaxYear")
            Me.columnPayrollType = MyBase.Columns("PayrollType")
            Me.columnPreparerCode = MyBase.Columns("PreparerCode")
            Me.columnEmployerCode = MyBase.Columns("EmployerCode")
            Me.columnAccessCode = MyBase.Columns("AccessCode")
            Me.columnMaxSocialSecurity = MyBase.Columns("MaxSocialSecurity")
            Me.columnMaxSocSecTaxWith = MyBase.Columns("MaxSocSecTaxWith")
        End Sub

                Private Sub InitClass()
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnBusinessName = New Global.System.Data.DataColumn("BusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnEmployerAccountNum = New Global.System.Data.DataColumn("EmployerAccountNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerAccountNum)
            Me.columnChofferAccountNum = New Global.System.Data.DataColumn("ChofferAccountNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChofferAccountNum)
            Me.columnPostalAddress1 = New Global.System.Data.DataColumn("PostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAddress1)
            Me.columnPostalAddress2 = New Global.System.Data.DataColumn("PostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAddress2)
            Me.columnPostalCity = New Global.System.Data.DataColumn("PostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCity)
            Me.columnPostalState = New Global.System.Data.DataColumn("PostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalState)
            Me.columnPostalZipCode = New Global.System.Data.DataColumn("PostalZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalZipCode)
            Me.columnPhysicalAddress1 = New Global.System.Data.DataColumn("PhysicalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalAddress1)
            Me.columnPhysicalAddress2 = New Global.System.Data.DataColumn("PhysicalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalAddress2)
            Me.columnPhysicalCity = New Global.System.Data.DataColumn("PhysicalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalCity)
            Me.columnPhysicalState = New Global.System.Data.DataColumn("PhysicalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalState)
            Me.columnPhysicalZipCode = New Global.System.Data.DataColumn("PhysicalZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalZipCode)
            Me.columnPhoneNumber = New Global.System.Data.DataColumn("PhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            Me.columnTypeofBusiness = New Global.System.Data.DataColumn("TypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeofBusiness)
            Me.columnIndustrialCode = New Global.System.Data.DataColumn("IndustrialCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndustrialCode)
            Me.columnContactPerson = New Global.System.Data.DataColumn("ContactPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPerson)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnSpecialistNumber = New Global.System.Data.DataColumn("SpecialistNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialistNumber)
            Me.columnPINSocSec = New Global.System.Data.DataColumn("PINSocSec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPINSocSec)
            Me.columnTypeOfDepositor = New Global.System.Data.DataColumn("TypeOfDepositor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfDepositor)
            Me.columnOperClosingDate = New Global.System.Data.DataColumn("OperClosingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperClosingDate)
            Me.columnClosingBussInd = New Global.System.Data.DataColumn("ClosingBussInd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingBussInd)
            Me.columnMethodOfNotification = New Global.System.Data.DataColumn("MethodOfNotification", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodOfNotification)
            Me.columnResubIndicator = New Global.System.Data.DataColumn("ResubIndicator", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResubIndicator)
            Me.columnResubWFID = New Global.System.Data.DataColumn("ResubWFID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResubWFID)
            Me.columnTaxYear = New Global.System.Data.DataColumn("TaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxYear)
            Me.columnPayrollType = New Global.System.Data.DataColumn("PayrollType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollType)
            Me.columnPreparerCode = New Global.System.Data.DataColumn("PreparerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreparerCode)
            Me.columnEmployerCode = New Global.System.Data.DataColumn("EmployerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerCode)
            Me.columnAccessCode = New Global.System.Data.DataColumn("AccessCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessCode)
            Me.columnMaxSocialSecurity = New Global.System.Data.DataColumn("MaxSocialSecurity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocialSecurity)
            Me.columnMaxSocSecTaxWith = New Global.System.Data.DataColumn("MaxSocSecTaxWith", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSocSecTaxWith)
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
                If Me.IsNull(Me.tabletblBasicInfo.CompanyNameColumn) Then Return String.Empty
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

                Public Property BusinessName() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.BusinessNameColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.BusinessNameColumn) = value
            End Set
        End Property

                Public Property CompanyIDNumber() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.CompanyIDNumberColumn) Then Return String.Empty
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

                Public Property EmployerAccountNum() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.EmployerAccountNumColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.EmployerAccountNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerAccountNum' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.EmployerAccountNumColumn) = value
            End Set
        End Property

                Public Property ChofferAccountNum() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.ChofferAccountNumColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ChofferAccountNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChofferAccountNum' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ChofferAccountNumColumn) = value
            End Set
        End Property

                Public Property PostalAddress1() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PostalAddress1Column) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress1' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PostalAddress1Column) = value
            End Set
        End Property

                Public Property PostalAddress2() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PostalAddress2Column) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress2' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PostalAddress2Column) = value
            End Set
        End Property

                Public Property PostalCity() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PostalCityColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCity' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PostalCityColumn) = value
            End Set
        End Property

                Public Property PostalState() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PostalStateColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalState' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PostalStateColumn) = value
            End Set
        End Property

                Public Property PostalZipCode() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PostalZipCodeColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PostalZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalZipCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PostalZipCodeColumn) = value
            End Set
        End Property

                Public Property PhysicalAddress1() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PhysicalAddress1Column) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PhysicalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalAddress1' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PhysicalAddress1Column) = value
            End Set
        End Property

                Public Property PhysicalAddress2() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PhysicalAddress2Column) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PhysicalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalAddress2' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PhysicalAddress2Column) = value
            End Set
        End Property

                Public Property PhysicalCity() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PhysicalCityColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PhysicalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalCity' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PhysicalCityColumn) = value
            End Set
        End Property

                Public Property PhysicalState() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PhysicalStateColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PhysicalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalState' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PhysicalStateColumn) = value
            End Set
        End Property

                Public Property PhysicalZipCode() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PhysicalZipCodeColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PhysicalZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalZipCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PhysicalZipCodeColumn) = value
            End Set
        End Property

                Public Property PhoneNumber() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PhoneNumberColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNumber' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PhoneNumberColumn) = value
            End Set
        End Property

                Public Property TypeofBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.TypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeofBusiness' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.TypeofBusinessColumn) = value
            End Set
        End Property

                Public Property IndustrialCode() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.IndustrialCodeColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.IndustrialCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndustrialCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.IndustrialCodeColumn) = value
            End Set
        End Property

                Public Property ContactPerson() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.ContactPersonColumn) Then Return String.Empty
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

                Public Property ContactPhone() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.ContactPhoneColumn) Then Return String.Empty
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

                Public Property ContactEmail() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.ContactEmailColumn) Then Return String.Empty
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

                Public Property SpecialistNumber() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.SpecialistNumberColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.SpecialistNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialistNumber' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.SpecialistNumberColumn) = value
            End Set
        End Property

                Public Property PINSocSec() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PINSocSecColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PINSocSecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PINSocSec' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PINSocSecColumn) = value
            End Set
        End Property

                Public Property TypeOfDepositor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.TypeOfDepositorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfDepositor' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.TypeOfDepositorColumn) = value
            End Set
        End Property

                Public Property OperClosingDate() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.OperClosingDateColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.OperClosingDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperClosingDate' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.OperClosingDateColumn) = value
            End Set
        End Property

                Public Property ClosingBussInd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ClosingBussIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingBussInd' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ClosingBussIndColumn) = value
            End Set
        End Property

                Public Property MethodOfNotification() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.MethodOfNotificationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodOfNotification' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.MethodOfNotificationColumn) = value
            End Set
        End Property

                Public Property ResubIndicator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ResubIndicatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResubIndicator' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ResubIndicatorColumn) = value
            End Set
        End Property

                Public Property ResubWFID() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.ResubWFIDColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.ResubWFIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResubWFID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.ResubWFIDColumn) = value
            End Set
        End Property

                Public Property TaxYear() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.TaxYearColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.TaxYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxYear' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.TaxYearColumn) = value
            End Set
        End Property

                Public Property PayrollType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PayrollTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollType' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PayrollTypeColumn) = value
            End Set
        End Property

                Public Property PreparerCode() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.PreparerCodeColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.PreparerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreparerCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.PreparerCodeColumn) = value
            End Set
        End Property

                Public Property EmployerCode() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.EmployerCodeColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.EmployerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.EmployerCodeColumn) = value
            End Set
        End Property

                Public Property AccessCode() As String
            Get
                If Me.IsNull(Me.tabletblBasicInfo.AccessCodeColumn) Then Return String.Empty
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.AccessCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessCode' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.AccessCodeColumn) = value
            End Set
        End Property

                Public Property MaxSocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.MaxSocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxSocialSecurity' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.MaxSocialSecurityColumn) = value
            End Set
        End Property

                Public Property MaxSocSecTaxWith() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblBasicInfo.MaxSocSecTaxWithColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxSocSecTaxWith' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.MaxSocSecTaxWithColumn) = value
            End Set
        End Property

                Public Function IsMethodOfNotificationNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.MethodOfNotificationColumn)
        End Function

                Public Sub SetMethodOfNotificationNull()
            Me(Me.tabletblBasicInfo.MethodOfNotificationColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsResubIndicatorNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ResubIndicatorColumn)
        End Function

                Public Sub SetResubIndicatorNull()
            Me(Me.tabletblBasicInfo.ResubIndicatorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

        Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)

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
    Partial Public Class tblF499R2W2GridViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2W2GridViewRow)

        Private columnIsSelected As Global.System.Data.DataColumn
        Private columnF499R2W2ID As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnCompleteName As Global.System.Data.DataColumn
        Private columnEmployeeNumber As Global.System.Data.DataColumn
        Private columnF499R2W2EmployeeID As Global.System.Data.DataColumn
        Private columnF499R2W2ControlNumber As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblF499R2W2GridView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property IsSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSelected
            End Get
        End Property

                Public ReadOnly Property F499R2W2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ID
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property CompleteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleteName
            End Get
        End Property

                Public ReadOnly Property EmployeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber
            End Get
        End Property

                Public ReadOnly Property F499R2W2EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2EmployeeID
            End Get
        End Property

                Public ReadOnly Property F499R2W2ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ControlNumber
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblF499R2W2GridViewRow
            Get
                Return CType(Me.Rows(index),tblF499R2W2GridViewRow)
            End Get
        End Property

        Public Event tblF499R2W2GridViewRowChanging As tblF499R2W2GridViewRowChangeEventHandler

        Public Event tblF499R2W2GridViewRowChanged As tblF499R2W2GridViewRowChangeEventHandler

        Public Event tblF499R2W2GridViewRowDeleting As tblF499R2W2GridViewRowChangeEventHandler

        Public Event tblF499R2W2GridViewRowDeleted As tblF499R2W2GridViewRowChangeEventHandler

                Public Overloads Sub AddtblF499R2W2GridViewRow(ByVal row As tblF499R2W2GridViewRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblF499R2W2GridViewRow(ByVal IsSelected As Boolean, ByVal F499R2W2ID As Integer, ByVal SocialSecurityNo As String, ByVal CompleteName As String, ByVal EmployeeNumber As String, ByVal F499R2W2EmployeeID As Integer, ByVal F499R2W2ControlNumber As String) As tblF499R2W2GridViewRow
            Dim rowtblF499R2W2GridViewRow As tblF499R2W2GridViewRow = CType(Me.NewRow,tblF499R2W2GridViewRow)
            Dim columnValuesArray() As Object = New Object() {IsSelected, F499R2W2ID, SocialSecurityNo, CompleteName, EmployeeNumber, F499R2W2EmployeeID, F499R2W2ControlNumber}
            rowtblF499R2W2GridViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF499R2W2GridViewRow)
            Return rowtblF499R2W2GridViewRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF499R2W2GridViewDataTable = CType(MyBase.Clone,tblF499R2W2GridViewDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF499R2W2GridViewDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnIsSelected = MyBase.Columns("IsSelected")
            Me.columnF499R2W2ID = MyBase.Columns("F499R2W2ID")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnCompleteName = MyBase.Columns("CompleteName")
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
            Me.columnF499R2W2EmployeeID = MyBase.Columns("F499R2W2EmployeeID")
            Me.columnF499R2W2ControlNumber = MyBase.Columns("F499R2W2ControlNumber")
        End Sub

                Private Sub InitClass()
            Me.columnIsSelected = New Global.System.Data.DataColumn("IsSelected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSelected)
            Me.columnF499R2W2ID = New Global.System.Data.DataColumn("F499R2W2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ID)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnCompleteName = New Global.System.Data.DataColumn("CompleteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleteName)
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
            Me.columnF499R2W2EmployeeID = New Global.System.Data.DataColumn("F499R2W2EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2EmployeeID)
            Me.columnF499R2W2ControlNumber = New Global.System.Data.DataColumn("F499R2W2ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ControlNumber)
        End Sub

                Public Function NewtblF499R2W2GridViewRow() As tblF499R2W2GridViewRow
            Return CType(Me.NewRow,tblF499R2W2GridViewRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF499R2W2GridViewRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF499R2W2GridViewRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF499R2W2GridViewRowChanged(Me, New tblF499R2W2GridViewRowChangeEvent(CType(e.Row,tblF499R2W2GridViewRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF499R2W2GridViewRowChanging(Me, New tblF499R2W2GridViewRowChangeEvent(CType(e.Row,tblF499R2W2GridViewRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF499R2W2GridViewRowDeleted(Me, New tblF499R2W2GridViewRowChangeEvent(CType(e.Row,tblF499R2W2GridViewRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF499R2W2GridViewRowDeleting(Me, New tblF499R2W2GridViewRowChangeEvent(CType(e.Row,tblF499R2W2GridViewRow), e.Action))
        End Sub

                Public Sub RemovetblF499R2W2GridViewRow(ByVal row As tblF499R2W2GridViewRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF499R2W2GridViewRow
        Inherits Global.System.Data.DataRow

        Private tabletblF499R2W2GridView As tblF499R2W2GridViewDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R2W2GridView = CType(Me.Table,tblF499R2W2GridViewDataTable)
        End Sub

                Public Property IsSelected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.IsSelectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSelected' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.IsSelectedColumn) = value
            End Set
        End Property

                Public Property F499R2W2ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.F499R2W2IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ID' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.F499R2W2IDColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property CompleteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.CompleteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompleteName' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.CompleteNameColumn) = value
            End Set
        End Property

                Public Property EmployeeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.EmployeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNumber' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.EmployeeNumberColumn) = value
            End Set
        End Property

                Public Property F499R2W2EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.F499R2W2EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2EmployeeID' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.F499R2W2EmployeeIDColumn) = value
            End Set
        End Property

                Public Property F499R2W2ControlNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblF499R2W2GridView.F499R2W2ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ControlNumber' in table 'tblF499R2W2GridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2W2GridView.F499R2W2ControlNumberColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblF499R2W2GridViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R2W2GridViewRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblF499R2W2GridViewRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblF499R2W2GridViewRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblF499R2W2GridViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblF499R2W2GridViewRow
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
    Partial Public Class tblRptF499R2W2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRptF499R2W2Row)

        ''' <summary>The seven columns of tblF499R2W2 the report adapter selects under the names the code hides.</summary>
        Friend Shared ReadOnly HiddenColumns() As String = {"F483U5I4CktDdrOlbma", "F410W0R6ZmbKpnUnyAqhgptuz", "F480X4N4XszGqoIexf", "F458F4L0AgbNqkNaqHxgTzpt", "F402J6M5OhlGujZpsTmdw", "F489A8K3VwvDzeQU241", "F414T4P7KzwPqlZxdjmkyj"}

        Private columnF499R2W2ID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF499R2W2ControlNumber As Global.System.Data.DataColumn
        Private columnF499R2W2EmployeeID As Global.System.Data.DataColumn
        Private columnF499R2W2DatePenStart As Global.System.Data.DataColumn
        Private columnF499R2W2CostPensionAnnuity As Global.System.Data.DataColumn
        Private columnF499R2W2Wages As Global.System.Data.DataColumn
        Private columnF499R2W2Commissions As Global.System.Data.DataColumn
        Private columnF499R2W2Allowances As Global.System.Data.DataColumn
        Private columnF499R2W2Tips As Global.System.Data.DataColumn
        Private columnF499R2W2ReimbursedExpenses As Global.System.Data.DataColumn
        Private columnF499R2W2TaxWithheld As Global.System.Data.DataColumn
        Private columnF499R2W2RetirementFund As Global.System.Data.DataColumn
        Private columnF499R2W2ContCODAPlans As Global.System.Data.DataColumn
        Private columnF499R2W2SocSecWages As Global.System.Data.DataColumn
        Private columnF499R2W2SocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnF499R2W2MedWagesTips As Global.System.Data.DataColumn
        Private columnF499R2W2SocSecTips As Global.System.Data.DataColumn
        Private columnF499R2W2UncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnF499R2W2UncMedTaxTips As Global.System.Data.DataColumn
        Private columnF499R2W2SalActNO324 As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn
        Private columnGroupCode As Global.System.Data.DataColumn
        Private columnEfiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnEfiledTime As Global.System.Data.DataColumn
        Private columnF499R2W2MedTaxWithheld As Global.System.Data.DataColumn
        Private columnF499R2W2HealthCoverage As Global.System.Data.DataColumn
        Private columnF499R2W2Contributions As Global.System.Data.DataColumn
        Private columnF499R2W2SaveDuplicate As Global.System.Data.DataColumn
        Private columnPayrollGroupID As Global.System.Data.DataColumn
        Private columnIsActive As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnEmployeeNumber As Global.System.Data.DataColumn
        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnPayrollGroupName As Global.System.Data.DataColumn
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnEmployerAccountNum As Global.System.Data.DataColumn
        Private columnPostalAddress1 As Global.System.Data.DataColumn
        Private columnPostalAddress2 As Global.System.Data.DataColumn
        Private columnPostalCity As Global.System.Data.DataColumn
        Private columnPostalState As Global.System.Data.DataColumn
        Private columnPostalZipCode As Global.System.Data.DataColumn
        Private columnLastName As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnOperClosingDate As Global.System.Data.DataColumn
        Private columnPhoneNumber As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblRptF499R2W2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property F499R2W2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ID
            End Get
        End Property

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

                Public ReadOnly Property F499R2W2ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ControlNumber
            End Get
        End Property

                Public ReadOnly Property F499R2W2EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2EmployeeID
            End Get
        End Property

                Public ReadOnly Property F499R2W2DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2DatePenStart
            End Get
        End Property

                Public ReadOnly Property F499R2W2CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2CostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property F499R2W2WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Wages
            End Get
        End Property

                Public ReadOnly Property F499R2W2CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Commissions
            End Get
        End Property

                Public ReadOnly Property F499R2W2AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Allowances
            End Get
        End Property

                Public ReadOnly Property F499R2W2TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Tips
            End Get
        End Property

                Public ReadOnly Property F499R2W2ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property F499R2W2TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2TaxWithheld
            End Get
        End Property

                Public ReadOnly Property F499R2W2RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2RetirementFund
            End Get
        End Property

                Public ReadOnly Property F499R2W2ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ContCODAPlans
            End Get
        End Property

                Public ReadOnly Property F499R2W2SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SocSecWages
            End Get
        End Property

                Public ReadOnly Property F499R2W2SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property F499R2W2MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2MedWagesTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SocSecTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2UncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2UncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property F499R2W2SalActNO324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SalActNO324
            End Get
        End Property

                Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

                Public ReadOnly Property GroupCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupCode
            End Get
        End Property

                Public ReadOnly Property EfiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiled
            End Get
        End Property

                Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

                Public ReadOnly Property EfiledTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledTime
            End Get
        End Property

                Public ReadOnly Property F499R2W2MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2MedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property F499R2W2HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2HealthCoverage
            End Get
        End Property

                Public ReadOnly Property F499R2W2ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2Contributions
            End Get
        End Property

                Public ReadOnly Property F499R2W2SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2SaveDuplicate
            End Get
        End Property

                Public ReadOnly Property PayrollGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollGroupID
            End Get
        End Property

                Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property EmployeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber
            End Get
        End Property

                Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property

                Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property

                Public ReadOnly Property LastFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFather
            End Get
        End Property

                Public ReadOnly Property LastMotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMother
            End Get
        End Property

                Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

                Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

                Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

                Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

                Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

                Public ReadOnly Property PayrollGroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollGroupName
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

                Public ReadOnly Property EmployerAccountNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerAccountNum
            End Get
        End Property

                Public ReadOnly Property PostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress1
            End Get
        End Property

                Public ReadOnly Property PostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalAddress2
            End Get
        End Property

                Public ReadOnly Property PostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalCity
            End Get
        End Property

                Public ReadOnly Property PostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalState
            End Get
        End Property

                Public ReadOnly Property PostalZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostalZipCode
            End Get
        End Property

                Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property

                Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

                Public ReadOnly Property OperClosingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperClosingDate
            End Get
        End Property

                Public ReadOnly Property PhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblRptF499R2W2Row
            Get
                Return CType(Me.Rows(index),tblRptF499R2W2Row)
            End Get
        End Property

        Public Event tblRptF499R2W2RowChanging As tblRptF499R2W2RowChangeEventHandler

        Public Event tblRptF499R2W2RowChanged As tblRptF499R2W2RowChangeEventHandler

        Public Event tblRptF499R2W2RowDeleting As tblRptF499R2W2RowChangeEventHandler

        Public Event tblRptF499R2W2RowDeleted As tblRptF499R2W2RowChangeEventHandler

                Public Overloads Sub AddtblRptF499R2W2Row(ByVal row As tblRptF499R2W2Row)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblRptF499R2W2Row(ByVal F499R2W2ID As Integer, ByVal EntityID As Integer, ByVal F499R2W2ControlNumber As String, ByVal F499R2W2EmployeeID As Integer, ByVal F499R2W2DatePenStart As String, ByVal F499R2W2CostPensionAnnuity As Decimal, ByVal F499R2W2Wages As Decimal, ByVal F499R2W2Commissions As Decimal, ByVal F499R2W2Allowances As Decimal, ByVal F499R2W2Tips As Decimal, ByVal F499R2W2ReimbursedExpenses As Decimal, ByVal F499R2W2TaxWithheld As Decimal, ByVal F499R2W2RetirementFund As Decimal, ByVal F499R2W2ContCODAPlans As Decimal, ByVal F499R2W2SocSecWages As Decimal, ByVal F499R2W2SocSecTaxWithheld As Decimal, ByVal F499R2W2MedWagesTips As Decimal, ByVal F499R2W2SocSecTips As Decimal, ByVal F499R2W2UncSocSecTaxTips As Decimal, ByVal F499R2W2UncMedTaxTips As Decimal, ByVal F499R2W2SalActNO324 As Decimal, ByVal ImportID As Integer, ByVal GroupCode As String, ByVal Efiled As Boolean, ByVal EfiledDate As Date, ByVal EfiledTime As Date, ByVal F499R2W2MedTaxWithheld As Decimal, ByVal F499R2W2HealthCoverage As Decimal, ByVal F499R2W2Contributions As Decimal, ByVal F499R2W2SaveDuplicate As Decimal, ByVal PayrollGroupID As Integer, ByVal IsActive As Boolean, ByVal SocialSecurityNo As String, ByVal EmployeeNumber As String, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal PayrollGroupName As String, ByVal CompanyName As String, ByVal CompanyIDNumber As String, ByVal EmployerAccountNum As String, ByVal PostalAddress1 As String, ByVal PostalAddress2 As String, ByVal PostalCity As String, ByVal PostalState As String, ByVal PostalZipCode As String, ByVal LastName As String, ByVal Total As Decimal, ByVal OperClosingDate As String, ByVal PhoneNumber As String) As tblRptF499R2W2Row
            Dim rowtblRptF499R2W2Row As tblRptF499R2W2Row = CType(Me.NewRow,tblRptF499R2W2Row)
            Dim columnValuesArray() As Object = New Object() {F499R2W2ID, EntityID, F499R2W2ControlNumber, F499R2W2EmployeeID, F499R2W2DatePenStart, F499R2W2CostPensionAnnuity, F499R2W2Wages, F499R2W2Commissions, F499R2W2Allowances, F499R2W2Tips, F499R2W2ReimbursedExpenses, F499R2W2TaxWithheld, F499R2W2RetirementFund, F499R2W2ContCODAPlans, F499R2W2SocSecWages, F499R2W2SocSecTaxWithheld, F499R2W2MedWagesTips, F499R2W2SocSecTips, F499R2W2UncSocSecTaxTips, F499R2W2UncMedTaxTips, F499R2W2SalActNO324, ImportID, GroupCode, Efiled, EfiledDate, EfiledTime, F499R2W2MedTaxWithheld, F499R2W2HealthCoverage, F499R2W2Contributions, F499R2W2SaveDuplicate, PayrollGroupID, IsActive, SocialSecurityNo, EmployeeNumber, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode, PayrollGroupName, CompanyName, CompanyIDNumber, EmployerAccountNum, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, LastName, Total, OperClosingDate, PhoneNumber}
            rowtblRptF499R2W2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRptF499R2W2Row)
            Return rowtblRptF499R2W2Row
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRptF499R2W2DataTable = CType(MyBase.Clone,tblRptF499R2W2DataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRptF499R2W2DataTable()
        End Function

                Friend Sub InitVars()
            Me.columnF499R2W2ID = MyBase.Columns("F499R2W2ID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF499R2W2ControlNumber = MyBase.Columns("F499R2W2ControlNumber")
            Me.columnF499R2W2EmployeeID = MyBase.Columns("F499R2W2EmployeeID")
            Me.columnF499R2W2DatePenStart = MyBase.Columns("F499R2W2DatePenStart")
            Me.columnF499R2W2CostPensionAnnuity = MyBase.Columns("F499R2W2CostPensionAnnuity")
            Me.columnF499R2W2Wages = MyBase.Columns("F499R2W2Wages")
            Me.columnF499R2W2Commissions = MyBase.Columns("F499R2W2Commissions")
            Me.columnF499R2W2Allowances = MyBase.Columns("F499R2W2Allowances")
            Me.columnF499R2W2Tips = MyBase.Columns("F499R2W2Tips")
            Me.columnF499R2W2ReimbursedExpenses = MyBase.Columns("F499R2W2ReimbursedExpenses")
            Me.columnF499R2W2TaxWithheld = MyBase.Columns("F499R2W2TaxWithheld")
            Me.columnF499R2W2RetirementFund = MyBase.Columns("F499R2W2RetirementFund")
            Me.columnF499R2W2ContCODAPlans = MyBase.Columns("F499R2W2ContCODAPlans")
            Me.columnF499R2W2SocSecWages = MyBase.Columns("F499R2W2SocSecWages")
            Me.columnF499R2W2SocSecTaxWithheld = MyBase.Columns("F499R2W2SocSecTaxWithheld")
            Me.columnF499R2W2MedWagesTips = MyBase.Columns("F499R2W2MedWagesTips")
            Me.columnF499R2W2SocSecTips = MyBase.Columns("F499R2W2SocSecTips")
            Me.columnF499R2W2UncSocSecTaxTips = MyBase.Columns("F499R2W2UncSocSecTaxTips")
            Me.columnF499R2W2UncMedTaxTips = MyBase.Columns("F499R2W2UncMedTaxTips")
            Me.columnF499R2W2SalActNO324 = MyBase.Columns("F499R2W2SalActNO324")
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnGroupCode = MyBase.Columns("GroupCode")
            Me.columnEfiled = MyBase.Columns("Efiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnEfiledTime = MyBase.Columns("EfiledTime")
            Me.columnF499R2W2MedTaxWithheld = MyBase.Columns("F499R2W2MedTaxWithheld")
            Me.columnF499R2W2HealthCoverage = MyBase.Columns("F499R2W2HealthCoverage")
            Me.columnF499R2W2Contributions = MyBase.Columns("F499R2W2Contributions")
            Me.columnF499R2W2SaveDuplicate = MyBase.Columns("F499R2W2SaveDuplicate")
            Me.columnPayrollGroupID = MyBase.Columns("PayrollGroupID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnPayrollGroupName = MyBase.Columns("PayrollGroupName")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnEmployerAccountNum = MyBase.Columns("EmployerAccountNum")
            Me.columnPostalAddress1 = MyBase.Columns("PostalAddress1")
            Me.columnPostalAddress2 = MyBase.Columns("PostalAddress2")
            Me.columnPostalCity = MyBase.Columns("PostalCity")
            Me.columnPostalState = MyBase.Columns("PostalState")
            Me.columnPostalZipCode = MyBase.Columns("PostalZipCode")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnOperClosingDate = MyBase.Columns("OperClosingDate")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
        End Sub

                Private Sub InitClass()
            Me.columnF499R2W2ID = New Global.System.Data.DataColumn("F499R2W2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnF499R2W2ControlNumber = New Global.System.Data.DataColumn("F499R2W2ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ControlNumber)
            Me.columnF499R2W2EmployeeID = New Global.System.Data.DataColumn("F499R2W2EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2EmployeeID)
            Me.columnF499R2W2DatePenStart = New Global.System.Data.DataColumn("F499R2W2DatePenStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2DatePenStart)
            Me.columnF499R2W2CostPensionAnnuity = New Global.System.Data.DataColumn("F499R2W2CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2CostPensionAnnuity)
            Me.columnF499R2W2Wages = New Global.System.Data.DataColumn("F499R2W2Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Wages)
            Me.columnF499R2W2Commissions = New Global.System.Data.DataColumn("F499R2W2Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Commissions)
            Me.columnF499R2W2Allowances = New Global.System.Data.DataColumn("F499R2W2Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Allowances)
            Me.columnF499R2W2Tips = New Global.System.Data.DataColumn("F499R2W2Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Tips)
            Me.columnF499R2W2ReimbursedExpenses = New Global.System.Data.DataColumn("F499R2W2ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ReimbursedExpenses)
            Me.columnF499R2W2TaxWithheld = New Global.System.Data.DataColumn("F499R2W2TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2TaxWithheld)
            Me.columnF499R2W2RetirementFund = New Global.System.Data.DataColumn("F499R2W2RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2RetirementFund)
            Me.columnF499R2W2ContCODAPlans = New Global.System.Data.DataColumn("F499R2W2ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ContCODAPlans)
            Me.columnF499R2W2SocSecWages = New Global.System.Data.DataColumn("F499R2W2SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecWages)
            Me.columnF499R2W2SocSecTaxWithheld = New Global.System.Data.DataColumn("F499R2W2SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecTaxWithheld)
            Me.columnF499R2W2MedWagesTips = New Global.System.Data.DataColumn("F499R2W2MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2MedWagesTips)
            Me.columnF499R2W2SocSecTips = New Global.System.Data.DataColumn("F499R2W2SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SocSecTips)
            Me.columnF499R2W2UncSocSecTaxTips = New Global.System.Data.DataColumn("F499R2W2UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2UncSocSecTaxTips)
            Me.columnF499R2W2UncMedTaxTips = New Global.System.Data.DataColumn("F499R2W2UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2UncMedTaxTips)
            Me.columnF499R2W2SalActNO324 = New Global.System.Data.DataColumn("F499R2W2SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SalActNO324)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnGroupCode = New Global.System.Data.DataColumn("GroupCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupCode)
            Me.columnEfiled = New Global.System.Data.DataColumn("Efiled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiled)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnEfiledTime = New Global.System.Data.DataColumn("EfiledTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledTime)
            Me.columnF499R2W2MedTaxWithheld = New Global.System.Data.DataColumn("F499R2W2MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2MedTaxWithheld)
            Me.columnF499R2W2HealthCoverage = New Global.System.Data.DataColumn("F499R2W2HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2HealthCoverage)
            Me.columnF499R2W2Contributions = New Global.System.Data.DataColumn("F499R2W2Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2Contributions)
            Me.columnF499R2W2SaveDuplicate = New Global.System.Data.DataColumn("F499R2W2SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2SaveDuplicate)
            Me.columnPayrollGroupID = New Global.System.Data.DataColumn("PayrollGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollGroupID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnLastMother = New Global.System.Data.DataColumn("LastMother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMother)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnPayrollGroupName = New Global.System.Data.DataColumn("PayrollGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollGroupName)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnEmployerAccountNum = New Global.System.Data.DataColumn("EmployerAccountNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerAccountNum)
            Me.columnPostalAddress1 = New Global.System.Data.DataColumn("PostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAddress1)
            Me.columnPostalAddress2 = New Global.System.Data.DataColumn("PostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalAddress2)
            Me.columnPostalCity = New Global.System.Data.DataColumn("PostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalCity)
            Me.columnPostalState = New Global.System.Data.DataColumn("PostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalState)
            Me.columnPostalZipCode = New Global.System.Data.DataColumn("PostalZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostalZipCode)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnOperClosingDate = New Global.System.Data.DataColumn("OperClosingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperClosingDate)
            Me.columnPhoneNumber = New Global.System.Data.DataColumn("PhoneNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumber)
            ' The report adapter's selects name seven columns the code hides; they are held under
            ' those names as written. Amounts a select leaves out read 0.
            For Each hidden As String In HiddenColumns
                MyBase.Columns.Add(hidden, GetType(Decimal))
            Next
            For Each column As Global.System.Data.DataColumn In MyBase.Columns
                If column.DataType Is GetType(Decimal) Then column.DefaultValue = 0D
            Next
        End Sub

                Public Function NewtblRptF499R2W2Row() As tblRptF499R2W2Row
            Return CType(Me.NewRow,tblRptF499R2W2Row)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRptF499R2W2Row(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRptF499R2W2Row)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblRptF499R2W2RowChanged(Me, New tblRptF499R2W2RowChangeEvent(CType(e.Row,tblRptF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblRptF499R2W2RowChanging(Me, New tblRptF499R2W2RowChangeEvent(CType(e.Row,tblRptF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblRptF499R2W2RowDeleted(Me, New tblRptF499R2W2RowChangeEvent(CType(e.Row,tblRptF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblRptF499R2W2RowDeleting(Me, New tblRptF499R2W2RowChangeEvent(CType(e.Row,tblRptF499R2W2Row), e.Action))
        End Sub

                Public Sub RemovetblRptF499R2W2Row(ByVal row As tblRptF499R2W2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblRptF499R2W2Row
        Inherits Global.System.Data.DataRow

        Private tabletblRptF499R2W2 As tblRptF499R2W2DataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRptF499R2W2 = CType(Me.Table,tblRptF499R2W2DataTable)
        End Sub

                Public Property F499R2W2ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ID' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2IDColumn) = value
            End Set
        End Property

                Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.EntityIDColumn) = value
            End Set
        End Property

                Public Property F499R2W2ControlNumber() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.F499R2W2ControlNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ControlNumber' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2ControlNumberColumn) = value
            End Set
        End Property

                Public Property F499R2W2EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2EmployeeID' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2EmployeeIDColumn) = value
            End Set
        End Property

                Public Property F499R2W2DatePenStart() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.F499R2W2DatePenStartColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2DatePenStart' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2DatePenStartColumn) = value
            End Set
        End Property

                Public Property F499R2W2CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2CostPensionAnnuity' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2CostPensionAnnuityColumn) = value
            End Set
        End Property

                Public Property F499R2W2Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Wages' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2WagesColumn) = value
            End Set
        End Property

                Public Property F499R2W2Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Commissions' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2CommissionsColumn) = value
            End Set
        End Property

                Public Property F499R2W2Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Allowances' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2AllowancesColumn) = value
            End Set
        End Property

                Public Property F499R2W2Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Tips' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2TipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ReimbursedExpenses' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property F499R2W2TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2TaxWithheld' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2TaxWithheldColumn) = value
            End Set
        End Property

                Public Property F499R2W2RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2RetirementFund' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2RetirementFundColumn) = value
            End Set
        End Property

                Public Property F499R2W2ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ContCODAPlans' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property F499R2W2SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SocSecWages' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2SocSecWagesColumn) = value
            End Set
        End Property

                Public Property F499R2W2SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SocSecTaxWithheld' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property F499R2W2MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2MedWagesTips' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2MedWagesTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SocSecTips' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2SocSecTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2UncSocSecTaxTips' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2UncSocSecTaxTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2UncMedTaxTips' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2UncMedTaxTipsColumn) = value
            End Set
        End Property

                Public Property F499R2W2SalActNO324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2SalActNO324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SalActNO324' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2SalActNO324Column) = value
            End Set
        End Property

                Public Property ImportID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.ImportIDColumn) = value
            End Set
        End Property

                Public Property GroupCode() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.GroupCodeColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.GroupCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupCode' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.GroupCodeColumn) = value
            End Set
        End Property

                Public Property Efiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.EfiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efiled' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.EfiledColumn) = value
            End Set
        End Property

                Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.EfiledDateColumn) = value
            End Set
        End Property

                Public Property EfiledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.EfiledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledTime' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.EfiledTimeColumn) = value
            End Set
        End Property

                Public Property F499R2W2MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2MedTaxWithheld' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property F499R2W2HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2HealthCoverage' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2HealthCoverageColumn) = value
            End Set
        End Property

                Public Property F499R2W2Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2Contributions' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2ContributionsColumn) = value
            End Set
        End Property

                Public Property F499R2W2SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.F499R2W2SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2SaveDuplicate' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.F499R2W2SaveDuplicateColumn) = value
            End Set
        End Property

                Public Property PayrollGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PayrollGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollGroupID' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PayrollGroupIDColumn) = value
            End Set
        End Property

                Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.IsActiveColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.SocialSecurityNoColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property EmployeeNumber() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.EmployeeNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.EmployeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNumber' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.EmployeeNumberColumn) = value
            End Set
        End Property

                Public Property FirstName() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.FirstNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.FirstNameColumn) = value
            End Set
        End Property

                Public Property MiddleName() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.MiddleNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.MiddleNameColumn) = value
            End Set
        End Property

                Public Property LastFather() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.LastFatherColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.LastFatherColumn) = value
            End Set
        End Property

                Public Property LastMother() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.LastMotherColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.LastMotherColumn) = value
            End Set
        End Property

                Public Property Address1() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.Address1Column) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.Address1Column) = value
            End Set
        End Property

                Public Property Address2() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.Address2Column) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.Address2Column) = value
            End Set
        End Property

                Public Property City() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.CityColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.CityColumn) = value
            End Set
        End Property

                Public Property State() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.StateColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.StateColumn) = value
            End Set
        End Property

                Public Property ZipCode() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.ZipCodeColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.ZipCodeColumn) = value
            End Set
        End Property

                Public Property PayrollGroupName() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PayrollGroupNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PayrollGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollGroupName' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PayrollGroupNameColumn) = value
            End Set
        End Property

                Public Property CompanyName() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.CompanyNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.CompanyNameColumn) = value
            End Set
        End Property

                Public Property CompanyIDNumber() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.CompanyIDNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.CompanyIDNumberColumn) = value
            End Set
        End Property

                Public Property EmployerAccountNum() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.EmployerAccountNumColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.EmployerAccountNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerAccountNum' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.EmployerAccountNumColumn) = value
            End Set
        End Property

                Public Property PostalAddress1() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PostalAddress1Column) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress1' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PostalAddress1Column) = value
            End Set
        End Property

                Public Property PostalAddress2() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PostalAddress2Column) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress2' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PostalAddress2Column) = value
            End Set
        End Property

                Public Property PostalCity() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PostalCityColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCity' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PostalCityColumn) = value
            End Set
        End Property

                Public Property PostalState() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PostalStateColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalState' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PostalStateColumn) = value
            End Set
        End Property

                Public Property PostalZipCode() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PostalZipCodeColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PostalZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalZipCode' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PostalZipCodeColumn) = value
            End Set
        End Property

                Public Property LastName() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.LastNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.LastNameColumn) = value
            End Set
        End Property

                Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.TotalColumn) = value
            End Set
        End Property

                Public Property OperClosingDate() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.OperClosingDateColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.OperClosingDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperClosingDate' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.OperClosingDateColumn) = value
            End Set
        End Property

                Public Property PhoneNumber() As String
            Get
                If Me.IsNull(Me.tabletblRptF499R2W2.PhoneNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblRptF499R2W2.PhoneNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNumber' in table 'tblRptF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF499R2W2.PhoneNumberColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblRptF499R2W2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblRptF499R2W2RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblRptF499R2W2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblRptF499R2W2Row

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblRptF499R2W2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblRptF499R2W2Row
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
    Partial Public Class tblSumF499R2W2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSumF499R2W2Row)

        Private columnNumberOfRecords As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnSalActNO324 As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnHealthCoverage As Global.System.Data.DataColumn
        Private columnContributions As Global.System.Data.DataColumn
        Private columnSaveDuplicate As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblSumF499R2W2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property NumberOfRecordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfRecords
            End Get
        End Property

                Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

                Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

                Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

                Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

                Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

                Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

                Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

                Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

                Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

                Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

                Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property SalActNO324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNO324
            End Get
        End Property

                Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

                Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

                Public ReadOnly Property SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicate
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblSumF499R2W2Row
            Get
                Return CType(Me.Rows(index),tblSumF499R2W2Row)
            End Get
        End Property

        Public Event tblSumF499R2W2RowChanging As tblSumF499R2W2RowChangeEventHandler

        Public Event tblSumF499R2W2RowChanged As tblSumF499R2W2RowChangeEventHandler

        Public Event tblSumF499R2W2RowDeleting As tblSumF499R2W2RowChangeEventHandler

        Public Event tblSumF499R2W2RowDeleted As tblSumF499R2W2RowChangeEventHandler

                Public Overloads Sub AddtblSumF499R2W2Row(ByVal row As tblSumF499R2W2Row)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblSumF499R2W2Row(ByVal NumberOfRecords As Integer, ByVal CostPensionAnnuity As Decimal, ByVal Wages As Decimal, ByVal Commissions As Decimal, ByVal Allowances As Decimal, ByVal Tips As Decimal, ByVal ReimbursedExpenses As Decimal, ByVal TaxWithheld As Decimal, ByVal RetirementFund As Decimal, ByVal ContCODAPlans As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecTaxWithheld As Decimal, ByVal MedWagesTips As Decimal, ByVal SocSecTips As Decimal, ByVal UncSocSecTaxTips As Decimal, ByVal UncMedTaxTips As Decimal, ByVal SalActNO324 As Decimal, ByVal MedTaxWithheld As Decimal, ByVal HealthCoverage As Decimal, ByVal Contributions As Decimal, ByVal SaveDuplicate As Decimal) As tblSumF499R2W2Row
            Dim rowtblSumF499R2W2Row As tblSumF499R2W2Row = CType(Me.NewRow,tblSumF499R2W2Row)
            Dim columnValuesArray() As Object = New Object() {NumberOfRecords, CostPensionAnnuity, Wages, Commissions, Allowances, Tips, ReimbursedExpenses, TaxWithheld, RetirementFund, ContCODAPlans, SocSecWages, SocSecTaxWithheld, MedWagesTips, SocSecTips, UncSocSecTaxTips, UncMedTaxTips, SalActNO324, MedTaxWithheld, HealthCoverage, Contributions, SaveDuplicate}
            rowtblSumF499R2W2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSumF499R2W2Row)
            Return rowtblSumF499R2W2Row
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSumF499R2W2DataTable = CType(MyBase.Clone,tblSumF499R2W2DataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSumF499R2W2DataTable()
        End Function

                Friend Sub InitVars()
            Me.columnNumberOfRecords = MyBase.Columns("NumberOfRecords")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnSalActNO324 = MyBase.Columns("SalActNO324")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnHealthCoverage = MyBase.Columns("HealthCoverage")
            Me.columnContributions = MyBase.Columns("Contributions")
            Me.columnSaveDuplicate = MyBase.Columns("SaveDuplicate")
        End Sub

                Private Sub InitClass()
            Me.columnNumberOfRecords = New Global.System.Data.DataColumn("NumberOfRecords", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfRecords)
            Me.columnCostPensionAnnuity = New Global.System.Data.DataColumn("CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuity)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnCommissions = New Global.System.Data.DataColumn("Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnReimbursedExpenses = New Global.System.Data.DataColumn("ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpenses)
            Me.columnTaxWithheld = New Global.System.Data.DataColumn("TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheld)
            Me.columnRetirementFund = New Global.System.Data.DataColumn("RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFund)
            Me.columnContCODAPlans = New Global.System.Data.DataColumn("ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlans)
            Me.columnSocSecWages = New Global.System.Data.DataColumn("SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWages)
            Me.columnSocSecTaxWithheld = New Global.System.Data.DataColumn("SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheld)
            Me.columnMedWagesTips = New Global.System.Data.DataColumn("MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTips)
            Me.columnSocSecTips = New Global.System.Data.DataColumn("SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTips)
            Me.columnUncSocSecTaxTips = New Global.System.Data.DataColumn("UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTips)
            Me.columnUncMedTaxTips = New Global.System.Data.DataColumn("UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTips)
            Me.columnSalActNO324 = New Global.System.Data.DataColumn("SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNO324)
            Me.columnMedTaxWithheld = New Global.System.Data.DataColumn("MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheld)
            Me.columnHealthCoverage = New Global.System.Data.DataColumn("HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCoverage)
            Me.columnContributions = New Global.System.Data.DataColumn("Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributions)
            Me.columnSaveDuplicate = New Global.System.Data.DataColumn("SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveDuplicate)
        End Sub

                Public Function NewtblSumF499R2W2Row() As tblSumF499R2W2Row
            Return CType(Me.NewRow,tblSumF499R2W2Row)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSumF499R2W2Row(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSumF499R2W2Row)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSumF499R2W2RowChanged(Me, New tblSumF499R2W2RowChangeEvent(CType(e.Row,tblSumF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSumF499R2W2RowChanging(Me, New tblSumF499R2W2RowChangeEvent(CType(e.Row,tblSumF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSumF499R2W2RowDeleted(Me, New tblSumF499R2W2RowChangeEvent(CType(e.Row,tblSumF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSumF499R2W2RowDeleting(Me, New tblSumF499R2W2RowChangeEvent(CType(e.Row,tblSumF499R2W2Row), e.Action))
        End Sub

                Public Sub RemovetblSumF499R2W2Row(ByVal row As tblSumF499R2W2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSumF499R2W2Row
        Inherits Global.System.Data.DataRow

        Private tabletblSumF499R2W2 As tblSumF499R2W2DataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSumF499R2W2 = CType(Me.Table,tblSumF499R2W2DataTable)
        End Sub

                Public Property NumberOfRecords() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.NumberOfRecordsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfRecords' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.NumberOfRecordsColumn) = value
            End Set
        End Property

                Public Property CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.CostPensionAnnuityColumn) = value
            End Set
        End Property

                Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.WagesColumn) = value
            End Set
        End Property

                Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.CommissionsColumn) = value
            End Set
        End Property

                Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.AllowancesColumn) = value
            End Set
        End Property

                Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.TipsColumn) = value
            End Set
        End Property

                Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.TaxWithheldColumn) = value
            End Set
        End Property

                Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.RetirementFundColumn) = value
            End Set
        End Property

                Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.SocSecWagesColumn) = value
            End Set
        End Property

                Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.MedWagesTipsColumn) = value
            End Set
        End Property

                Public Property SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.SocSecTipsColumn) = value
            End Set
        End Property

                Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.UncSocSecTaxTipsColumn) = value
            End Set
        End Property

                Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.UncMedTaxTipsColumn) = value
            End Set
        End Property

                Public Property SalActNO324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.SalActNO324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNO324' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.SalActNO324Column) = value
            End Set
        End Property

                Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.HealthCoverageColumn) = value
            End Set
        End Property

                Public Property Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.ContributionsColumn) = value
            End Set
        End Property

                Public Property SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSumF499R2W2.SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'tblSumF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSumF499R2W2.SaveDuplicateColumn) = value
            End Set
        End Property

                Public Function IsHealthCoverageNull() As Boolean
            Return Me.IsNull(Me.tabletblSumF499R2W2.HealthCoverageColumn)
        End Function

                Public Sub SetHealthCoverageNull()
            Me(Me.tabletblSumF499R2W2.HealthCoverageColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsContributionsNull() As Boolean
            Return Me.IsNull(Me.tabletblSumF499R2W2.ContributionsColumn)
        End Function

                Public Sub SetContributionsNull()
            Me(Me.tabletblSumF499R2W2.ContributionsColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsSaveDuplicateNull() As Boolean
            Return Me.IsNull(Me.tabletblSumF499R2W2.SaveDuplicateColumn)
        End Function

                Public Sub SetSaveDuplicateNull()
            Me(Me.tabletblSumF499R2W2.SaveDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

        Public Delegate Sub tblSumF499R2W2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSumF499R2W2RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSumF499R2W2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSumF499R2W2Row

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblSumF499R2W2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblSumF499R2W2Row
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
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsRow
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

                Public Overloads Function AddtblSortSettingsRow(ByVal SortSettingID As Integer, ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As Integer, ByVal Description As String) As tblSortSettingsRow
            Dim rowtblSortSettingsRow As tblSortSettingsRow = CType(Me.NewRow,tblSortSettingsRow)
            Dim columnValuesArray() As Object = New Object() {SortSettingID, TableName, FieldName, SortOrder, Description}
            rowtblSortSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSortSettingsRow)
            Return rowtblSortSettingsRow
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

        Public Delegate Sub tblSortSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsRowChangeEvent)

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
    Partial Public Class tblSortSettingsTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSortSettingsTempRow)

        Private columnSortSettingID As Global.System.Data.DataColumn
        Private columnTableName As Global.System.Data.DataColumn
        Private columnFieldName As Global.System.Data.DataColumn
        Private columnSortOrder As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettingsTemp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsTempRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsTempRow)
            End Get
        End Property

        Public Event tblSortSettingsTempRowChanging As tblSortSettingsTempRowChangeEventHandler

        Public Event tblSortSettingsTempRowChanged As tblSortSettingsTempRowChangeEventHandler

        Public Event tblSortSettingsTempRowDeleting As tblSortSettingsTempRowChangeEventHandler

        Public Event tblSortSettingsTempRowDeleted As tblSortSettingsTempRowChangeEventHandler

                Public Overloads Sub AddtblSortSettingsTempRow(ByVal row As tblSortSettingsTempRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblSortSettingsTempRow(ByVal SortSettingID As Integer, ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As Integer, ByVal Description As String) As tblSortSettingsTempRow
            Dim rowtblSortSettingsTempRow As tblSortSettingsTempRow = CType(Me.NewRow,tblSortSettingsTempRow)
            Dim columnValuesArray() As Object = New Object() {SortSettingID, TableName, FieldName, SortOrder, Description}
            rowtblSortSettingsTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSortSettingsTempRow)
            Return rowtblSortSettingsTempRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsTempDataTable = CType(MyBase.Clone,tblSortSettingsTempDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsTempDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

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
        End Sub

                Public Function NewtblSortSettingsTempRow() As tblSortSettingsTempRow
            Return CType(Me.NewRow,tblSortSettingsTempRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSortSettingsTempRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSortSettingsTempRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSortSettingsTempRowChanged(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSortSettingsTempRowChanging(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSortSettingsTempRowDeleted(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSortSettingsTempRowDeleting(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub

                Public Sub RemovetblSortSettingsTempRow(ByVal row As tblSortSettingsTempRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSortSettingsTempRow
        Inherits Global.System.Data.DataRow

        Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettingsTemp = CType(Me.Table,tblSortSettingsTempDataTable)
        End Sub

                Public Property SortSettingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortSettingID' in table 'tblSortSettingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn) = value
            End Set
        End Property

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

                Public Property SortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettingsTemp.SortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortOrder' in table 'tblSortSettingsTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.SortOrderColumn) = value
            End Set
        End Property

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

        Public Delegate Sub tblSortSettingsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsTempRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSortSettingsTempRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSortSettingsTempRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblSortSettingsTempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblSortSettingsTempRow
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
    Partial Public Class tblControlNumbersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblControlNumbersRow)

        Private columnControlFormID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnControlForm As Global.System.Data.DataColumn
        Private columnControlPrefix As Global.System.Data.DataColumn
        Private columnControlFrom As Global.System.Data.DataColumn
        Private columnControlTo As Global.System.Data.DataColumn
        Private columnControlMax As Global.System.Data.DataColumn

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
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property ControlFormIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFormID
            End Get
        End Property

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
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

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblControlNumbersRow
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

                Public Overloads Function AddtblControlNumbersRow(ByVal EntityID As Integer, ByVal ControlForm As String, ByVal ControlPrefix As String, ByVal ControlFrom As String, ByVal ControlTo As String, ByVal ControlMax As String) As tblControlNumbersRow
            Dim rowtblControlNumbersRow As tblControlNumbersRow = CType(Me.NewRow,tblControlNumbersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EntityID, ControlForm, ControlPrefix, ControlFrom, ControlTo, ControlMax}
            rowtblControlNumbersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblControlNumbersRow)
            Return rowtblControlNumbersRow
        End Function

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
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnControlForm = MyBase.Columns("ControlForm")
            Me.columnControlPrefix = MyBase.Columns("ControlPrefix")
            Me.columnControlFrom = MyBase.Columns("ControlFrom")
            Me.columnControlTo = MyBase.Columns("ControlTo")
            Me.columnControlMax = MyBase.Columns("ControlMax")
        End Sub

                Private Sub InitClass()
            Me.columnControlFormID = New Global.System.Data.DataColumn("ControlFormID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFormID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnControlForm = New Global.System.Data.DataColumn("ControlForm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlForm)
            Me.columnControlPrefix = New Global.System.Data.DataColumn("ControlPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlPrefix)
            Me.columnControlFrom = New Global.System.Data.DataColumn("ControlFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFrom)
            Me.columnControlTo = New Global.System.Data.DataColumn("ControlTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlTo)
            Me.columnControlMax = New Global.System.Data.DataColumn("ControlMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlMax)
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

                Public Property ControlForm() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.ControlFormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlForm' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFormColumn) = value
            End Set
        End Property

                Public Property ControlPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.ControlPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlPrefix' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlPrefixColumn) = value
            End Set
        End Property

                Public Property ControlFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.ControlFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFrom' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFromColumn) = value
            End Set
        End Property

                Public Property ControlTo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.ControlToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlTo' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlToColumn) = value
            End Set
        End Property

                Public Property ControlMax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblControlNumbers.ControlMaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlMax' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlMaxColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblControlNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblControlNumbersRowChangeEvent)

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
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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

                Public Default ReadOnly Property Item(ByVal index As Integer) As CNtoAssignDTRow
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

                Public Overloads Function AddCNtoAssignDTRow(ByVal CNRangeID As Integer, ByVal ControlNumber As String) As CNtoAssignDTRow
            Dim rowCNtoAssignDTRow As CNtoAssignDTRow = CType(Me.NewRow,CNtoAssignDTRow)
            Dim columnValuesArray() As Object = New Object() {CNRangeID, ControlNumber}
            rowCNtoAssignDTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCNtoAssignDTRow)
            Return rowCNtoAssignDTRow
        End Function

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
            Me.columnCNRangeID = New Global.System.Data.DataColumn("CNRangeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNRangeID)
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
    End Class

        Public Delegate Sub CNtoAssignDTRowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDTRowChangeEvent)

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
    Partial Public Class tblExportF499R2W2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblExportF499R2W2Row)

        Private columnDatePenStart As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnSalActNO324 As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnF499R2W2EmployeeID As Global.System.Data.DataColumn
        Private columnF499R2W2ControlNumber As Global.System.Data.DataColumn
        Private columnGroupCode As Global.System.Data.DataColumn
        Private columnEfiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnEfiledTime As Global.System.Data.DataColumn
        Private columnSex As Global.System.Data.DataColumn
        Private columnLicenseNumber As Global.System.Data.DataColumn
        Private columnIsDriver As Global.System.Data.DataColumn
        Private columnCFSECode As Global.System.Data.DataColumn
        Private columnComputeDisability As Global.System.Data.DataColumn
        Private columnFixedRate As Global.System.Data.DataColumn
        Private columnFillingType As Global.System.Data.DataColumn
        Private columnExemptionPercent As Global.System.Data.DataColumn
        Private columnConcesionByDeductionOptional As Global.System.Data.DataColumn
        Private columnSuplementaryRetirementPlan As Global.System.Data.DataColumn
        Private columnPensionAmount As Global.System.Data.DataColumn
        Private columnCreatedDateTime As Global.System.Data.DataColumn
        Private columnLastModifyDateTime As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn
        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnPayrollGroupID As Global.System.Data.DataColumn
        Private columnIsActive As Global.System.Data.DataColumn
        Private columnEmployeeNumber As Global.System.Data.DataColumn
        Private columnB107 As Global.System.Data.DataColumn
        Private columnIncomeTaxType1 As Global.System.Data.DataColumn
        Private columnExemptionType1 As Global.System.Data.DataColumn
        Private columnNumberOfDependants1 As Global.System.Data.DataColumn
        Private columnConcesionByDeductionClass1 As Global.System.Data.DataColumn
        Private columnConcesionByDeductionType1 As Global.System.Data.DataColumn
        Private columnIsFederalEmp As Global.System.Data.DataColumn
        Private columnRetirementType As Global.System.Data.DataColumn
        Private columnHealthCoverage As Global.System.Data.DataColumn
        Private columnContributions As Global.System.Data.DataColumn
        Private columnSaveDuplicate As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblExportF499R2W2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePenStart
            End Get
        End Property

                Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

                Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

                Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

                Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

                Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

                Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

                Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

                Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

                Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

                Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

                Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property SalActNO324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNO324
            End Get
        End Property

                Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property

                Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property

                Public ReadOnly Property LastFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFather
            End Get
        End Property

                Public ReadOnly Property LastMotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMother
            End Get
        End Property

                Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

                Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

                Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

                Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

                Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

                Public ReadOnly Property F499R2W2EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2EmployeeID
            End Get
        End Property

                Public ReadOnly Property F499R2W2ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ControlNumber
            End Get
        End Property

                Public ReadOnly Property GroupCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupCode
            End Get
        End Property

                Public ReadOnly Property EfiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiled
            End Get
        End Property

                Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property

                Public ReadOnly Property EfiledTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledTime
            End Get
        End Property

                Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property

                Public ReadOnly Property LicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseNumber
            End Get
        End Property

                Public ReadOnly Property IsDriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDriver
            End Get
        End Property

                Public ReadOnly Property CFSECodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFSECode
            End Get
        End Property

                Public ReadOnly Property ComputeDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputeDisability
            End Get
        End Property

                Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFixedRate
            End Get
        End Property

                Public ReadOnly Property FillingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillingType
            End Get
        End Property

                Public ReadOnly Property ExemptionPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptionPercent
            End Get
        End Property

                Public ReadOnly Property ConcesionByDeductionOptionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcesionByDeductionOptional
            End Get
        End Property

                Public ReadOnly Property SuplementaryRetirementPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplementaryRetirementPlan
            End Get
        End Property

                Public ReadOnly Property PensionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionAmount
            End Get
        End Property

                Public ReadOnly Property CreatedDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDateTime
            End Get
        End Property

                Public ReadOnly Property LastModifyDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastModifyDateTime
            End Get
        End Property

                Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property

                Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property

                Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

                Public ReadOnly Property PayrollGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayrollGroupID
            End Get
        End Property

                Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property

                Public ReadOnly Property EmployeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber
            End Get
        End Property

                Public ReadOnly Property B107Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB107
            End Get
        End Property

                Public ReadOnly Property IncomeTaxType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeTaxType1
            End Get
        End Property

                Public ReadOnly Property ExemptionType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptionType1
            End Get
        End Property

                Public ReadOnly Property NumberOfDependants1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfDependants1
            End Get
        End Property

                Public ReadOnly Property ConcesionByDeductionClass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcesionByDeductionClass1
            End Get
        End Property

                Public ReadOnly Property ConcesionByDeductionType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcesionByDeductionType1
            End Get
        End Property

                Public ReadOnly Property IsFederalEmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsFederalEmp
            End Get
        End Property

                Public ReadOnly Property RetirementTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementType
            End Get
        End Property

                Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

                Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

                Public ReadOnly Property SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicate
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblExportF499R2W2Row
            Get
                Return CType(Me.Rows(index),tblExportF499R2W2Row)
            End Get
        End Property

        Public Event tblExportF499R2W2RowChanging As tblExportF499R2W2RowChangeEventHandler

        Public Event tblExportF499R2W2RowChanged As tblExportF499R2W2RowChangeEventHandler

        Public Event tblExportF499R2W2RowDeleting As tblExportF499R2W2RowChangeEventHandler

        Public Event tblExportF499R2W2RowDeleted As tblExportF499R2W2RowChangeEventHandler

                Public Overloads Sub AddtblExportF499R2W2Row(ByVal row As tblExportF499R2W2Row)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblExportF499R2W2Row(ByVal DatePenStart As String, ByVal CostPensionAnnuity As Decimal, ByVal Wages As Decimal, ByVal Commissions As Decimal, ByVal Allowances As Decimal, ByVal Tips As Decimal, ByVal ReimbursedExpenses As Decimal, ByVal TaxWithheld As Decimal, ByVal RetirementFund As Decimal, ByVal ContCODAPlans As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecTaxWithheld As Decimal, ByVal MedWagesTips As Decimal, ByVal SocSecTips As Decimal, ByVal UncSocSecTaxTips As Decimal, ByVal UncMedTaxTips As Decimal, ByVal SalActNO324 As Decimal, ByVal MedTaxWithheld As Decimal, ByVal SocialSecurityNo As String, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal F499R2W2EmployeeID As Integer, ByVal F499R2W2ControlNumber As String, ByVal GroupCode As String, ByVal Efiled As Boolean, ByVal EfiledDate As Date, ByVal EfiledTime As Date, ByVal Sex As String, ByVal LicenseNumber As String, ByVal IsDriver As Boolean, ByVal CFSECode As String, ByVal ComputeDisability As Boolean, ByVal FixedRate As Double, ByVal FillingType As Integer, ByVal ExemptionPercent As Double, ByVal ConcesionByDeductionOptional As Decimal, ByVal SuplementaryRetirementPlan As Boolean, ByVal PensionAmount As Decimal, ByVal CreatedDateTime As Date, ByVal LastModifyDateTime As Date, ByVal ImportID As Integer, ByVal EmployeeID As Integer, ByVal EntityID As Integer, ByVal PayrollGroupID As Integer, ByVal IsActive As Boolean, ByVal EmployeeNumber As String, ByVal B107 As Decimal, ByVal IncomeTaxType1 As Short, ByVal ExemptionType1 As Short, ByVal NumberOfDependants1 As Short, ByVal ConcesionByDeductionClass1 As Short, ByVal ConcesionByDeductionType1 As Short, ByVal IsFederalEmp As Boolean, ByVal RetirementType As Integer, ByVal HealthCoverage As Decimal, ByVal Contributions As Decimal, ByVal SaveDuplicate As Decimal) As tblExportF499R2W2Row
            Dim rowtblExportF499R2W2Row As tblExportF499R2W2Row = CType(Me.NewRow,tblExportF499R2W2Row)
            Dim columnValuesArray() As Object = New Object() {DatePenStart, CostPensionAnnuity, Wages, Commissions, Allowances, Tips, ReimbursedExpenses, TaxWithheld, RetirementFund, ContCODAPlans, SocSecWages, SocSecTaxWithheld, MedWagesTips, SocSecTips, UncSocSecTaxTips, UncMedTaxTips, SalActNO324, MedTaxWithheld, SocialSecurityNo, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode, F499R2W2EmployeeID, F499R2W2ControlNumber, GroupCode, Efiled, EfiledDate, EfiledTime, Sex, LicenseNumber, IsDriver, CFSECode, ComputeDisability, FixedRate, FillingType, ExemptionPercent, ConcesionByDeductionOptional, SuplementaryRetirementPlan, PensionAmount, CreatedDateTime, LastModifyDateTime, ImportID, EmployeeID, EntityID, PayrollGroupID, IsActive, EmployeeNumber, B107, IncomeTaxType1, ExemptionType1, NumberOfDependants1, ConcesionByDeductionClass1, ConcesionByDeductionType1, IsFederalEmp, RetirementType, HealthCoverage, Contributions, SaveDuplicate}
            rowtblExportF499R2W2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblExportF499R2W2Row)
            Return rowtblExportF499R2W2Row
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblExportF499R2W2DataTable = CType(MyBase.Clone,tblExportF499R2W2DataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblExportF499R2W2DataTable()
        End Function

                Friend Sub InitVars()
            Me.columnDatePenStart = MyBase.Columns("DatePenStart")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnSalActNO324 = MyBase.Columns("SalActNO324")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnF499R2W2EmployeeID = MyBase.Columns("F499R2W2EmployeeID")
            Me.columnF499R2W2ControlNumber = MyBase.Columns("F499R2W2ControlNumber")
            Me.columnGroupCode = MyBase.Columns("GroupCode")
            Me.columnEfiled = MyBase.Columns("Efiled")
            Me.columnEfiledDate = MyBase.Columns("EfiledDate")
            Me.columnEfiledTime = MyBase.Columns("EfiledTime")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnLicenseNumber = MyBase.Columns("LicenseNumber")
            Me.columnIsDriver = MyBase.Columns("IsDriver")
            Me.columnCFSECode = MyBase.Columns("CFSECode")
            Me.columnComputeDisability = MyBase.Columns("ComputeDisability")
            Me.columnFixedRate = MyBase.Columns("FixedRate")
            Me.columnFillingType = MyBase.Columns("FillingType")
            Me.columnExemptionPercent = MyBase.Columns("ExemptionPercent")
            Me.columnConcesionByDeductionOptional = MyBase.Columns("ConcesionByDeductionOptional")
            Me.columnSuplementaryRetirementPlan = MyBase.Columns("SuplementaryRetirementPlan")
            Me.columnPensionAmount = MyBase.Columns("PensionAmount")
            Me.columnCreatedDateTime = MyBase.Columns("CreatedDateTime")
            Me.columnLastModifyDateTime = MyBase.Columns("LastModifyDateTime")
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnPayrollGroupID = MyBase.Columns("PayrollGroupID")
            Me.columnIsActive = MyBase.Columns("IsActive")
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
            Me.columnB107 = MyBase.Columns("B107")
            Me.columnIncomeTaxType1 = MyBase.Columns("IncomeTaxType1")
            Me.columnExemptionType1 = MyBase.Columns("ExemptionType1")
            Me.columnNumberOfDependants1 = MyBase.Columns("NumberOfDependants1")
            Me.columnConcesionByDeductionClass1 = MyBase.Columns("ConcesionByDeductionClass1")
            Me.columnConcesionByDeductionType1 = MyBase.Columns("ConcesionByDeductionType1")
            Me.columnIsFederalEmp = MyBase.Columns("IsFederalEmp")
            Me.columnRetirementType = MyBase.Columns("RetirementType")
            Me.columnHealthCoverage = MyBase.Columns("HealthCoverage")
            Me.columnContributions = MyBase.Columns("Contributions")
            Me.columnSaveDuplicate = MyBase.Columns("SaveDuplicate")
        End Sub

                Private Sub InitClass()
            Me.columnDatePenStart = New Global.System.Data.DataColumn("DatePenStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePenStart)
            Me.columnCostPensionAnnuity = New Global.System.Data.DataColumn("CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuity)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnCommissions = New Global.System.Data.DataColumn("Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnReimbursedExpenses = New Global.System.Data.DataColumn("ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpenses)
            Me.columnTaxWithheld = New Global.System.Data.DataColumn("TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheld)
            Me.columnRetirementFund = New Global.System.Data.DataColumn("RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFund)
            Me.columnContCODAPlans = New Global.System.Data.DataColumn("ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlans)
            Me.columnSocSecWages = New Global.System.Data.DataColumn("SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWages)
            Me.columnSocSecTaxWithheld = New Global.System.Data.DataColumn("SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheld)
            Me.columnMedWagesTips = New Global.System.Data.DataColumn("MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTips)
            Me.columnSocSecTips = New Global.System.Data.DataColumn("SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTips)
            Me.columnUncSocSecTaxTips = New Global.System.Data.DataColumn("UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTips)
            Me.columnUncMedTaxTips = New Global.System.Data.DataColumn("UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTips)
            Me.columnSalActNO324 = New Global.System.Data.DataColumn("SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNO324)
            Me.columnMedTaxWithheld = New Global.System.Data.DataColumn("MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheld)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnLastMother = New Global.System.Data.DataColumn("LastMother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMother)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnF499R2W2EmployeeID = New Global.System.Data.DataColumn("F499R2W2EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2EmployeeID)
            Me.columnF499R2W2ControlNumber = New Global.System.Data.DataColumn("F499R2W2ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2ControlNumber)
            Me.columnGroupCode = New Global.System.Data.DataColumn("GroupCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupCode)
            Me.columnEfiled = New Global.System.Data.DataColumn("Efiled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiled)
            Me.columnEfiledDate = New Global.System.Data.DataColumn("EfiledDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledDate)
            Me.columnEfiledTime = New Global.System.Data.DataColumn("EfiledTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEfiledTime)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnLicenseNumber = New Global.System.Data.DataColumn("LicenseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNumber)
            Me.columnIsDriver = New Global.System.Data.DataColumn("IsDriver", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDriver)
            Me.columnCFSECode = New Global.System.Data.DataColumn("CFSECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFSECode)
            Me.columnComputeDisability = New Global.System.Data.DataColumn("ComputeDisability", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputeDisability)
            Me.columnFixedRate = New Global.System.Data.DataColumn("FixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnFillingType = New Global.System.Data.DataColumn("FillingType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillingType)
            Me.columnExemptionPercent = New Global.System.Data.DataColumn("ExemptionPercent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptionPercent)
            Me.columnConcesionByDeductionOptional = New Global.System.Data.DataColumn("ConcesionByDeductionOptional", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcesionByDeductionOptional)
            Me.columnSuplementaryRetirementPlan = New Global.System.Data.DataColumn("SuplementaryRetirementPlan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplementaryRetirementPlan)
            Me.columnPensionAmount = New Global.System.Data.DataColumn("PensionAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionAmount)
            Me.columnCreatedDateTime = New Global.System.Data.DataColumn("CreatedDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedDateTime)
            Me.columnLastModifyDateTime = New Global.System.Data.DataColumn("LastModifyDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastModifyDateTime)
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnPayrollGroupID = New Global.System.Data.DataColumn("PayrollGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollGroupID)
            Me.columnIsActive = New Global.System.Data.DataColumn("IsActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsActive)
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
            Me.columnB107 = New Global.System.Data.DataColumn("B107", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB107)
            Me.columnIncomeTaxType1 = New Global.System.Data.DataColumn("IncomeTaxType1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeTaxType1)
            Me.columnExemptionType1 = New Global.System.Data.DataColumn("ExemptionType1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptionType1)
            Me.columnNumberOfDependants1 = New Global.System.Data.DataColumn("NumberOfDependants1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfDependants1)
            Me.columnConcesionByDeductionClass1 = New Global.System.Data.DataColumn("ConcesionByDeductionClass1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcesionByDeductionClass1)
            Me.columnConcesionByDeductionType1 = New Global.System.Data.DataColumn("ConcesionByDeductionType1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcesionByDeductionType1)
            Me.columnIsFederalEmp = New Global.System.Data.DataColumn("IsFederalEmp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFederalEmp)
            Me.columnRetirementType = New Global.System.Data.DataColumn("RetirementType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementType)
            Me.columnHealthCoverage = New Global.System.Data.DataColumn("HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCoverage)
            Me.columnContributions = New Global.System.Data.DataColumn("Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributions)
            Me.columnSaveDuplicate = New Global.System.Data.DataColumn("SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveDuplicate)
        End Sub

                Public Function NewtblExportF499R2W2Row() As tblExportF499R2W2Row
            Return CType(Me.NewRow,tblExportF499R2W2Row)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblExportF499R2W2Row(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblExportF499R2W2Row)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblExportF499R2W2RowChanged(Me, New tblExportF499R2W2RowChangeEvent(CType(e.Row,tblExportF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblExportF499R2W2RowChanging(Me, New tblExportF499R2W2RowChangeEvent(CType(e.Row,tblExportF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblExportF499R2W2RowDeleted(Me, New tblExportF499R2W2RowChangeEvent(CType(e.Row,tblExportF499R2W2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblExportF499R2W2RowDeleting(Me, New tblExportF499R2W2RowChangeEvent(CType(e.Row,tblExportF499R2W2Row), e.Action))
        End Sub

                Public Sub RemovetblExportF499R2W2Row(ByVal row As tblExportF499R2W2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblExportF499R2W2Row
        Inherits Global.System.Data.DataRow

        Private tabletblExportF499R2W2 As tblExportF499R2W2DataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExportF499R2W2 = CType(Me.Table,tblExportF499R2W2DataTable)
        End Sub

                Public Property DatePenStart() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.DatePenStartColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePenStart' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.DatePenStartColumn) = value
            End Set
        End Property

                Public Property CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.CostPensionAnnuityColumn) = value
            End Set
        End Property

                Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.WagesColumn) = value
            End Set
        End Property

                Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.CommissionsColumn) = value
            End Set
        End Property

                Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.AllowancesColumn) = value
            End Set
        End Property

                Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.TipsColumn) = value
            End Set
        End Property

                Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.TaxWithheldColumn) = value
            End Set
        End Property

                Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.RetirementFundColumn) = value
            End Set
        End Property

                Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SocSecWagesColumn) = value
            End Set
        End Property

                Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.MedWagesTipsColumn) = value
            End Set
        End Property

                Public Property SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SocSecTipsColumn) = value
            End Set
        End Property

                Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.UncSocSecTaxTipsColumn) = value
            End Set
        End Property

                Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.UncMedTaxTipsColumn) = value
            End Set
        End Property

                Public Property SalActNO324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SalActNO324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNO324' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SalActNO324Column) = value
            End Set
        End Property

                Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.SocialSecurityNoColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property FirstName() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.FirstNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.FirstNameColumn) = value
            End Set
        End Property

                Public Property MiddleName() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.MiddleNameColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.MiddleNameColumn) = value
            End Set
        End Property

                Public Property LastFather() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.LastFatherColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.LastFatherColumn) = value
            End Set
        End Property

                Public Property LastMother() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.LastMotherColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.LastMotherColumn) = value
            End Set
        End Property

                Public Property Address1() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.Address1Column) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.Address1Column) = value
            End Set
        End Property

                Public Property Address2() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.Address2Column) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.Address2Column) = value
            End Set
        End Property

                Public Property City() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.CityColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.CityColumn) = value
            End Set
        End Property

                Public Property State() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.StateColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.StateColumn) = value
            End Set
        End Property

                Public Property ZipCode() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.ZipCodeColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ZipCodeColumn) = value
            End Set
        End Property

                Public Property F499R2W2EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.F499R2W2EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2EmployeeID' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.F499R2W2EmployeeIDColumn) = value
            End Set
        End Property

                Public Property F499R2W2ControlNumber() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.F499R2W2ControlNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.F499R2W2ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ControlNumber' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.F499R2W2ControlNumberColumn) = value
            End Set
        End Property

                Public Property GroupCode() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.GroupCodeColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.GroupCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupCode' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.GroupCodeColumn) = value
            End Set
        End Property

                Public Property Efiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.EfiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Efiled' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.EfiledColumn) = value
            End Set
        End Property

                Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.EfiledDateColumn) = value
            End Set
        End Property

                Public Property EfiledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.EfiledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledTime' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.EfiledTimeColumn) = value
            End Set
        End Property

                Public Property Sex() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.SexColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SexColumn) = value
            End Set
        End Property

                Public Property LicenseNumber() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.LicenseNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.LicenseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseNumber' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.LicenseNumberColumn) = value
            End Set
        End Property

                Public Property IsDriver() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.IsDriverColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDriver' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.IsDriverColumn) = value
            End Set
        End Property

                Public Property CFSECode() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.CFSECodeColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.CFSECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFSECode' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.CFSECodeColumn) = value
            End Set
        End Property

                Public Property ComputeDisability() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ComputeDisabilityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputeDisability' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ComputeDisabilityColumn) = value
            End Set
        End Property

                Public Property FixedRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.FixedRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FixedRate' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.FixedRateColumn) = value
            End Set
        End Property

                Public Property FillingType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.FillingTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FillingType' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.FillingTypeColumn) = value
            End Set
        End Property

                Public Property ExemptionPercent() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ExemptionPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExemptionPercent' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ExemptionPercentColumn) = value
            End Set
        End Property

                Public Property ConcesionByDeductionOptional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ConcesionByDeductionOptionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConcesionByDeductionOptional' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ConcesionByDeductionOptionalColumn) = value
            End Set
        End Property

                Public Property SuplementaryRetirementPlan() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SuplementaryRetirementPlanColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuplementaryRetirementPlan' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SuplementaryRetirementPlanColumn) = value
            End Set
        End Property

                Public Property PensionAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.PensionAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PensionAmount' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.PensionAmountColumn) = value
            End Set
        End Property

                Public Property CreatedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.CreatedDateTimeColumn) = value
            End Set
        End Property

                Public Property LastModifyDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.LastModifyDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastModifyDateTime' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.LastModifyDateTimeColumn) = value
            End Set
        End Property

                Public Property ImportID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ImportIDColumn) = value
            End Set
        End Property

                Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.EmployeeIDColumn) = value
            End Set
        End Property

                Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.EntityIDColumn) = value
            End Set
        End Property

                Public Property PayrollGroupID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.PayrollGroupIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollGroupID' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.PayrollGroupIDColumn) = value
            End Set
        End Property

                Public Property IsActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.IsActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsActive' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.IsActiveColumn) = value
            End Set
        End Property

                Public Property EmployeeNumber() As String
            Get
                If Me.IsNull(Me.tabletblExportF499R2W2.EmployeeNumberColumn) Then Return Nothing
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.EmployeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNumber' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.EmployeeNumberColumn) = value
            End Set
        End Property

                Public Property B107() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.B107Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B107' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.B107Column) = value
            End Set
        End Property

                Public Property IncomeTaxType1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.IncomeTaxType1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeTaxType1' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.IncomeTaxType1Column) = value
            End Set
        End Property

                Public Property ExemptionType1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ExemptionType1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExemptionType1' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ExemptionType1Column) = value
            End Set
        End Property

                Public Property NumberOfDependants1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.NumberOfDependants1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberOfDependants1' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.NumberOfDependants1Column) = value
            End Set
        End Property

                Public Property ConcesionByDeductionClass1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ConcesionByDeductionClass1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConcesionByDeductionClass1' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ConcesionByDeductionClass1Column) = value
            End Set
        End Property

                Public Property ConcesionByDeductionType1() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ConcesionByDeductionType1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConcesionByDeductionType1' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ConcesionByDeductionType1Column) = value
            End Set
        End Property

                Public Property IsFederalEmp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.IsFederalEmpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsFederalEmp' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.IsFederalEmpColumn) = value
            End Set
        End Property

                Public Property RetirementType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.RetirementTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementType' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.RetirementTypeColumn) = value
            End Set
        End Property

                Public Property HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.HealthCoverageColumn) = value
            End Set
        End Property

                Public Property Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.ContributionsColumn) = value
            End Set
        End Property

                Public Property SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF499R2W2.SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'tblExportF499R2W2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF499R2W2.SaveDuplicateColumn) = value
            End Set
        End Property

                Public Function IsHealthCoverageNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF499R2W2.HealthCoverageColumn)
        End Function

                Public Sub SetHealthCoverageNull()
            Me(Me.tabletblExportF499R2W2.HealthCoverageColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsContributionsNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF499R2W2.ContributionsColumn)
        End Function

                Public Sub SetContributionsNull()
            Me(Me.tabletblExportF499R2W2.ContributionsColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsSaveDuplicateNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF499R2W2.SaveDuplicateColumn)
        End Function

                Public Sub SetSaveDuplicateNull()
            Me(Me.tabletblExportF499R2W2.SaveDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

        Public Delegate Sub tblExportF499R2W2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblExportF499R2W2RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblExportF499R2W2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblExportF499R2W2Row

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblExportF499R2W2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblExportF499R2W2Row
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
    Partial Public Class ExportF499R2W2LayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExportF499R2W2LayoutRow)

        Private columnDatePenStart As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnSalActNO324 As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnEmployeeNumber As Global.System.Data.DataColumn
        Private columnHealthCoverage As Global.System.Data.DataColumn
        Private columnContributions As Global.System.Data.DataColumn
        Private columnSaveDuplicate As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "ExportF499R2W2Layout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePenStart
            End Get
        End Property

                Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

                Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

                Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

                Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

                Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

                Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

                Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

                Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

                Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

                Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

                Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property SalActNO324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNO324
            End Get
        End Property

                Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property

                Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property

                Public ReadOnly Property LastFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFather
            End Get
        End Property

                Public ReadOnly Property LastMotherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMother
            End Get
        End Property

                Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

                Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

                Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

                Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

                Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

                Public ReadOnly Property EmployeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber
            End Get
        End Property

                Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

                Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

                Public ReadOnly Property SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicate
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As ExportF499R2W2LayoutRow
            Get
                Return CType(Me.Rows(index),ExportF499R2W2LayoutRow)
            End Get
        End Property

        Public Event ExportF499R2W2LayoutRowChanging As ExportF499R2W2LayoutRowChangeEventHandler

        Public Event ExportF499R2W2LayoutRowChanged As ExportF499R2W2LayoutRowChangeEventHandler

        Public Event ExportF499R2W2LayoutRowDeleting As ExportF499R2W2LayoutRowChangeEventHandler

        Public Event ExportF499R2W2LayoutRowDeleted As ExportF499R2W2LayoutRowChangeEventHandler

                Public Overloads Sub AddExportF499R2W2LayoutRow(ByVal row As ExportF499R2W2LayoutRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddExportF499R2W2LayoutRow(ByVal DatePenStart As String, ByVal CostPensionAnnuity As Decimal, ByVal Wages As Decimal, ByVal Commissions As Decimal, ByVal Allowances As Decimal, ByVal Tips As Decimal, ByVal ReimbursedExpenses As Decimal, ByVal TaxWithheld As Decimal, ByVal RetirementFund As Decimal, ByVal ContCODAPlans As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecTaxWithheld As Decimal, ByVal MedWagesTips As Decimal, ByVal SocSecTips As Decimal, ByVal UncSocSecTaxTips As Decimal, ByVal UncMedTaxTips As Decimal, ByVal SalActNO324 As Decimal, ByVal MedTaxWithheld As Decimal, ByVal SocialSecurityNo As String, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal EmployeeNumber As String, ByVal HealthCoverage As Decimal, ByVal Contributions As Decimal, ByVal SaveDuplicate As Decimal) As ExportF499R2W2LayoutRow
            Dim rowExportF499R2W2LayoutRow As ExportF499R2W2LayoutRow = CType(Me.NewRow,ExportF499R2W2LayoutRow)
            Dim columnValuesArray() As Object = New Object() {DatePenStart, CostPensionAnnuity, Wages, Commissions, Allowances, Tips, ReimbursedExpenses, TaxWithheld, RetirementFund, ContCODAPlans, SocSecWages, SocSecTaxWithheld, MedWagesTips, SocSecTips, UncSocSecTaxTips, UncMedTaxTips, SalActNO324, MedTaxWithheld, SocialSecurityNo, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode, EmployeeNumber, HealthCoverage, Contributions, SaveDuplicate}
            rowExportF499R2W2LayoutRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowExportF499R2W2LayoutRow)
            Return rowExportF499R2W2LayoutRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExportF499R2W2LayoutDataTable = CType(MyBase.Clone,ExportF499R2W2LayoutDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExportF499R2W2LayoutDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnDatePenStart = MyBase.Columns("DatePenStart")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnSalActNO324 = MyBase.Columns("SalActNO324")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
            Me.columnHealthCoverage = MyBase.Columns("HealthCoverage")
            Me.columnContributions = MyBase.Columns("Contributions")
            Me.columnSaveDuplicate = MyBase.Columns("SaveDuplicate")
        End Sub

                Private Sub InitClass()
            Me.columnDatePenStart = New Global.System.Data.DataColumn("DatePenStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePenStart)
            Me.columnCostPensionAnnuity = New Global.System.Data.DataColumn("CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuity)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnCommissions = New Global.System.Data.DataColumn("Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnReimbursedExpenses = New Global.System.Data.DataColumn("ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpenses)
            Me.columnTaxWithheld = New Global.System.Data.DataColumn("TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheld)
            Me.columnRetirementFund = New Global.System.Data.DataColumn("RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFund)
            Me.columnContCODAPlans = New Global.System.Data.DataColumn("ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlans)
            Me.columnSocSecWages = New Global.System.Data.DataColumn("SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWages)
            Me.columnSocSecTaxWithheld = New Global.System.Data.DataColumn("SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheld)
            Me.columnMedWagesTips = New Global.System.Data.DataColumn("MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTips)
            Me.columnSocSecTips = New Global.System.Data.DataColumn("SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTips)
            Me.columnUncSocSecTaxTips = New Global.System.Data.DataColumn("UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTips)
            Me.columnUncMedTaxTips = New Global.System.Data.DataColumn("UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTips)
            Me.columnSalActNO324 = New Global.System.Data.DataColumn("SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNO324)
            Me.columnMedTaxWithheld = New Global.System.Data.DataColumn("MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheld)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnLastMother = New Global.System.Data.DataColumn("LastMother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMother)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
            Me.columnHealthCoverage = New Global.System.Data.DataColumn("HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCoverage)
            Me.columnContributions = New Global.System.Data.DataColumn("Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributions)
            Me.columnSaveDuplicate = New Global.System.Data.DataColumn("SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveDuplicate)
        End Sub

                Public Function NewExportF499R2W2LayoutRow() As ExportF499R2W2LayoutRow
            Return CType(Me.NewRow,ExportF499R2W2LayoutRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExportF499R2W2LayoutRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExportF499R2W2LayoutRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ExportF499R2W2LayoutRowChanged(Me, New ExportF499R2W2LayoutRowChangeEvent(CType(e.Row,ExportF499R2W2LayoutRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ExportF499R2W2LayoutRowChanging(Me, New ExportF499R2W2LayoutRowChangeEvent(CType(e.Row,ExportF499R2W2LayoutRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ExportF499R2W2LayoutRowDeleted(Me, New ExportF499R2W2LayoutRowChangeEvent(CType(e.Row,ExportF499R2W2LayoutRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ExportF499R2W2LayoutRowDeleting(Me, New ExportF499R2W2LayoutRowChangeEvent(CType(e.Row,ExportF499R2W2LayoutRow), e.Action))
        End Sub

                Public Sub RemoveExportF499R2W2LayoutRow(ByVal row As ExportF499R2W2LayoutRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ExportF499R2W2LayoutRow
        Inherits Global.System.Data.DataRow

        Private tableExportF499R2W2Layout As ExportF499R2W2LayoutDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExportF499R2W2Layout = CType(Me.Table,ExportF499R2W2LayoutDataTable)
        End Sub

                Public Property DatePenStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePenStart' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.DatePenStartColumn) = value
            End Set
        End Property

                Public Property CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.CostPensionAnnuityColumn) = value
            End Set
        End Property

                Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.WagesColumn) = value
            End Set
        End Property

                Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.CommissionsColumn) = value
            End Set
        End Property

                Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.AllowancesColumn) = value
            End Set
        End Property

                Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.TipsColumn) = value
            End Set
        End Property

                Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.TaxWithheldColumn) = value
            End Set
        End Property

                Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.RetirementFundColumn) = value
            End Set
        End Property

                Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.SocSecWagesColumn) = value
            End Set
        End Property

                Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.MedWagesTipsColumn) = value
            End Set
        End Property

                Public Property SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.SocSecTipsColumn) = value
            End Set
        End Property

                Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.UncSocSecTaxTipsColumn) = value
            End Set
        End Property

                Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.UncMedTaxTipsColumn) = value
            End Set
        End Property

                Public Property SalActNO324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.SalActNO324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNO324' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.SalActNO324Column) = value
            End Set
        End Property

                Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.FirstNameColumn) = value
            End Set
        End Property

                Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.MiddleNameColumn) = value
            End Set
        End Property

                Public Property LastFather() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.LastFatherColumn) = value
            End Set
        End Property

                Public Property LastMother() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.LastMotherColumn) = value
            End Set
        End Property

                Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.Address1Column) = value
            End Set
        End Property

                Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.Address2Column) = value
            End Set
        End Property

                Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.CityColumn) = value
            End Set
        End Property

                Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.StateColumn) = value
            End Set
        End Property

                Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.ZipCodeColumn) = value
            End Set
        End Property

                Public Property EmployeeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.EmployeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNumber' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.EmployeeNumberColumn) = value
            End Set
        End Property

                Public Property HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.HealthCoverageColumn) = value
            End Set
        End Property

                Public Property Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.ContributionsColumn) = value
            End Set
        End Property

                Public Property SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2Layout.SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.SaveDuplicateColumn) = value
            End Set
        End Property

                Public Function IsHealthCoverageNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.HealthCoverageColumn)
        End Function

                Public Sub SetHealthCoverageNull()
            Me(Me.tableExportF499R2W2Layout.HealthCoverageColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsContributionsNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.ContributionsColumn)
        End Function

                Public Sub SetContributionsNull()
            Me(Me.tableExportF499R2W2Layout.ContributionsColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsSaveDuplicateNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.SaveDuplicateColumn)
        End Function

                Public Sub SetSaveDuplicateNull()
            Me(Me.tableExportF499R2W2Layout.SaveDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

        Public Delegate Sub ExportF499R2W2LayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As ExportF499R2W2LayoutRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ExportF499R2W2LayoutRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ExportF499R2W2LayoutRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As ExportF499R2W2LayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As ExportF499R2W2LayoutRow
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
    Partial Public Class ExportF499R2W2HaciendaLayoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExportF499R2W2HaciendaLayoutRow)

        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnZipCodeB As Global.System.Data.DataColumn
        Private columnDatePenStart As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnSalActNO324 As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnHealthCoverage As Global.System.Data.DataColumn
        Private columnContributions As Global.System.Data.DataColumn
        Private columnSaveDuplicate As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "ExportF499R2W2HaciendaLayout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property

                Public ReadOnly Property MiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleName
            End Get
        End Property

                Public ReadOnly Property LastFatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFather
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

                Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

                Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

                Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

                Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

                Public ReadOnly Property ZipCodeBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCodeB
            End Get
        End Property

                Public ReadOnly Property DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePenStart
            End Get
        End Property

                Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

                Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

                Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

                Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

                Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

                Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

                Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

                Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

                Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

                Public ReadOnly Property SalActNO324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNO324
            End Get
        End Property

                Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

                Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

                Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

                Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

                Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

                Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

                Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

                Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

                Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

                Public ReadOnly Property SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicate
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As ExportF499R2W2HaciendaLayoutRow
            Get
                Return CType(Me.Rows(index),ExportF499R2W2HaciendaLayoutRow)
            End Get
        End Property

        Public Event ExportF499R2W2HaciendaLayoutRowChanging As ExportF499R2W2HaciendaLayoutRowChangeEventHandler

        Public Event ExportF499R2W2HaciendaLayoutRowChanged As ExportF499R2W2HaciendaLayoutRowChangeEventHandler

        Public Event ExportF499R2W2HaciendaLayoutRowDeleting As ExportF499R2W2HaciendaLayoutRowChangeEventHandler

        Public Event ExportF499R2W2HaciendaLayoutRowDeleted As ExportF499R2W2HaciendaLayoutRowChangeEventHandler

                Public Overloads Sub AddExportF499R2W2HaciendaLayoutRow(ByVal row As ExportF499R2W2HaciendaLayoutRow)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddExportF499R2W2HaciendaLayoutRow(ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal SocialSecurityNo As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal ZipCodeB As String, ByVal DatePenStart As String, ByVal CostPensionAnnuity As Decimal, ByVal Wages As Decimal, ByVal Commissions As Decimal, ByVal Allowances As Decimal, ByVal Tips As Decimal, ByVal ReimbursedExpenses As Decimal, ByVal TaxWithheld As Decimal, ByVal RetirementFund As Decimal, ByVal ContCODAPlans As Decimal, ByVal SalActNO324 As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecTaxWithheld As Decimal, ByVal MedWagesTips As Decimal, ByVal MedTaxWithheld As Decimal, ByVal SocSecTips As Decimal, ByVal UncSocSecTaxTips As Decimal, ByVal UncMedTaxTips As Decimal, ByVal HealthCoverage As Decimal, ByVal Contributions As Decimal, ByVal SaveDuplicate As Decimal) As ExportF499R2W2HaciendaLayoutRow
            Dim rowExportF499R2W2HaciendaLayoutRow As ExportF499R2W2HaciendaLayoutRow = CType(Me.NewRow,ExportF499R2W2HaciendaLayoutRow)
            Dim columnValuesArray() As Object = New Object() {FirstName, MiddleName, LastFather, SocialSecurityNo, Address1, Address2, City, State, ZipCode, ZipCodeB, DatePenStart, CostPensionAnnuity, Wages, Commissions, Allowances, Tips, ReimbursedExpenses, TaxWithheld, RetirementFund, ContCODAPlans, SalActNO324, SocSecWages, SocSecTaxWithheld, MedWagesTips, MedTaxWithheld, SocSecTips, UncSocSecTaxTips, UncMedTaxTips, HealthCoverage, Contributions, SaveDuplicate}
            rowExportF499R2W2HaciendaLayoutRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowExportF499R2W2HaciendaLayoutRow)
            Return rowExportF499R2W2HaciendaLayoutRow
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExportF499R2W2HaciendaLayoutDataTable = CType(MyBase.Clone,ExportF499R2W2HaciendaLayoutDataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExportF499R2W2HaciendaLayoutDataTable()
        End Function

                Friend Sub InitVars()
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnZipCodeB = MyBase.Columns("ZipCodeB")
            Me.columnDatePenStart = MyBase.Columns("DatePenStart")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnSalActNO324 = MyBase.Columns("SalActNO324")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnHealthCoverage = MyBase.Columns("HealthCoverage")
            Me.columnContributions = MyBase.Columns("Contributions")
            Me.columnSaveDuplicate = MyBase.Columns("SaveDuplicate")
        End Sub

                Private Sub InitClass()
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnLastFather = New Global.System.Data.DataColumn("LastFather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastFather)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnZipCodeB = New Global.System.Data.DataColumn("ZipCodeB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCodeB)
            Me.columnDatePenStart = New Global.System.Data.DataColumn("DatePenStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePenStart)
            Me.columnCostPensionAnnuity = New Global.System.Data.DataColumn("CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuity)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnCommissions = New Global.System.Data.DataColumn("Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnReimbursedExpenses = New Global.System.Data.DataColumn("ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpenses)
            Me.columnTaxWithheld = New Global.System.Data.DataColumn("TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheld)
            Me.columnRetirementFund = New Global.System.Data.DataColumn("RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFund)
            Me.columnContCODAPlans = New Global.System.Data.DataColumn("ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlans)
            Me.columnSalActNO324 = New Global.System.Data.DataColumn("SalActNO324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNO324)
            Me.columnSocSecWages = New Global.System.Data.DataColumn("SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWages)
            Me.columnSocSecTaxWithheld = New Global.System.Data.DataColumn("SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheld)
            Me.columnMedWagesTips = New Global.System.Data.DataColumn("MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTips)
            Me.columnMedTaxWithheld = New Global.System.Data.DataColumn("MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheld)
            Me.columnSocSecTips = New Global.System.Data.DataColumn("SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTips)
            Me.columnUncSocSecTaxTips = New Global.System.Data.DataColumn("UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTips)
            Me.columnUncMedTaxTips = New Global.System.Data.DataColumn("UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTips)
            Me.columnHealthCoverage = New Global.System.Data.DataColumn("HealthCoverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHealthCoverage)
            Me.columnContributions = New Global.System.Data.DataColumn("Contributions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContributions)
            Me.columnSaveDuplicate = New Global.System.Data.DataColumn("SaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaveDuplicate)
        End Sub

                Public Function NewExportF499R2W2HaciendaLayoutRow() As ExportF499R2W2HaciendaLayoutRow
            Return CType(Me.NewRow,ExportF499R2W2HaciendaLayoutRow)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExportF499R2W2HaciendaLayoutRow(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExportF499R2W2HaciendaLayoutRow)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ExportF499R2W2HaciendaLayoutRowChanged(Me, New ExportF499R2W2HaciendaLayoutRowChangeEvent(CType(e.Row,ExportF499R2W2HaciendaLayoutRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ExportF499R2W2HaciendaLayoutRowChanging(Me, New ExportF499R2W2HaciendaLayoutRowChangeEvent(CType(e.Row,ExportF499R2W2HaciendaLayoutRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ExportF499R2W2HaciendaLayoutRowDeleted(Me, New ExportF499R2W2HaciendaLayoutRowChangeEvent(CType(e.Row,ExportF499R2W2HaciendaLayoutRow), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ExportF499R2W2HaciendaLayoutRowDeleting(Me, New ExportF499R2W2HaciendaLayoutRowChangeEvent(CType(e.Row,ExportF499R2W2HaciendaLayoutRow), e.Action))
        End Sub

                Public Sub RemoveExportF499R2W2HaciendaLayoutRow(ByVal row As ExportF499R2W2HaciendaLayoutRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ExportF499R2W2HaciendaLayoutRow
        Inherits Global.System.Data.DataRow

        Private tableExportF499R2W2HaciendaLayout As ExportF499R2W2HaciendaLayoutDataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExportF499R2W2HaciendaLayout = CType(Me.Table,ExportF499R2W2HaciendaLayoutDataTable)
        End Sub

                Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.FirstNameColumn) = value
            End Set
        End Property

                Public Property MiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.MiddleNameColumn) = value
            End Set
        End Property

                Public Property LastFather() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.LastFatherColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.Address1Column) = value
            End Set
        End Property

                Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.Address2Column) = value
            End Set
        End Property

                Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.CityColumn) = value
            End Set
        End Property

                Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.StateColumn) = value
            End Set
        End Property

                Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.ZipCodeColumn) = value
            End Set
        End Property

                Public Property ZipCodeB() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.ZipCodeBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCodeB' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.ZipCodeBColumn) = value
            End Set
        End Property

                Public Property DatePenStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePenStart' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.DatePenStartColumn) = value
            End Set
        End Property

                Public Property CostPensionAnnuity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.CostPensionAnnuityColumn) = value
            End Set
        End Property

                Public Property Wages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.WagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wages' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.WagesColumn) = value
            End Set
        End Property

                Public Property Commissions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.CommissionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Commissions' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.CommissionsColumn) = value
            End Set
        End Property

                Public Property Allowances() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.AllowancesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allowances' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.AllowancesColumn) = value
            End Set
        End Property

                Public Property Tips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.TipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tips' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.TipsColumn) = value
            End Set
        End Property

                Public Property ReimbursedExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.ReimbursedExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReimbursedExpenses' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.ReimbursedExpensesColumn) = value
            End Set
        End Property

                Public Property TaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.TaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxWithheld' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.TaxWithheldColumn) = value
            End Set
        End Property

                Public Property RetirementFund() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.RetirementFundColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetirementFund' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.RetirementFundColumn) = value
            End Set
        End Property

                Public Property ContCODAPlans() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.ContCODAPlansColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContCODAPlans' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.ContCODAPlansColumn) = value
            End Set
        End Property

                Public Property SalActNO324() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.SalActNO324Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalActNO324' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.SalActNO324Column) = value
            End Set
        End Property

                Public Property SocSecWages() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.SocSecWagesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecWages' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.SocSecWagesColumn) = value
            End Set
        End Property

                Public Property SocSecTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.SocSecTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTaxWithheld' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.SocSecTaxWithheldColumn) = value
            End Set
        End Property

                Public Property MedWagesTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.MedWagesTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedWagesTips' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.MedWagesTipsColumn) = value
            End Set
        End Property

                Public Property MedTaxWithheld() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.MedTaxWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedTaxWithheld' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.MedTaxWithheldColumn) = value
            End Set
        End Property

                Public Property SocSecTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.SocSecTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecTips' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.SocSecTipsColumn) = value
            End Set
        End Property

                Public Property UncSocSecTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.UncSocSecTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncSocSecTaxTips' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.UncSocSecTaxTipsColumn) = value
            End Set
        End Property

                Public Property UncMedTaxTips() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.UncMedTaxTipsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UncMedTaxTips' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.UncMedTaxTipsColumn) = value
            End Set
        End Property

                Public Property HealthCoverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.HealthCoverageColumn) = value
            End Set
        End Property

                Public Property Contributions() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.ContributionsColumn) = value
            End Set
        End Property

                Public Property SaveDuplicate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportF499R2W2HaciendaLayout.SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'ExportF499R2W2HaciendaLayout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2HaciendaLayout.SaveDuplicateColumn) = value
            End Set
        End Property

                Public Function IsHealthCoverageNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2HaciendaLayout.HealthCoverageColumn)
        End Function

                Public Sub SetHealthCoverageNull()
            Me(Me.tableExportF499R2W2HaciendaLayout.HealthCoverageColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsContributionsNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2HaciendaLayout.ContributionsColumn)
        End Function

                Public Sub SetContributionsNull()
            Me(Me.tableExportF499R2W2HaciendaLayout.ContributionsColumn) = Global.System.Convert.DBNull
        End Sub

                Public Function IsSaveDuplicateNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2HaciendaLayout.SaveDuplicateColumn)
        End Function

                Public Sub SetSaveDuplicateNull()
            Me(Me.tableExportF499R2W2HaciendaLayout.SaveDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

        Public Delegate Sub ExportF499R2W2HaciendaLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As ExportF499R2W2HaciendaLayoutRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ExportF499R2W2HaciendaLayoutRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ExportF499R2W2HaciendaLayoutRow

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As ExportF499R2W2HaciendaLayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As ExportF499R2W2HaciendaLayoutRow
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
    Partial Public Class tblEmployeesNoW2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEmployeesNoW2Row)

        Private columnIsSelected As Global.System.Data.DataColumn
        Private columnCompleteName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnEmployeeNumber As Global.System.Data.DataColumn

                Public Sub New()
            MyBase.New
            Me.TableName = "tblEmployeesNoW2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

                Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

                Public ReadOnly Property IsSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSelected
            End Get
        End Property

                Public ReadOnly Property CompleteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleteName
            End Get
        End Property

                Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

                Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property

                Public ReadOnly Property EmployeeNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber
            End Get
        End Property

                Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

                Public Default ReadOnly Property Item(ByVal index As Integer) As tblEmployeesNoW2Row
            Get
                Return CType(Me.Rows(index),tblEmployeesNoW2Row)
            End Get
        End Property

        Public Event tblEmployeesNoW2RowChanging As tblEmployeesNoW2RowChangeEventHandler

        Public Event tblEmployeesNoW2RowChanged As tblEmployeesNoW2RowChangeEventHandler

        Public Event tblEmployeesNoW2RowDeleting As tblEmployeesNoW2RowChangeEventHandler

        Public Event tblEmployeesNoW2RowDeleted As tblEmployeesNoW2RowChangeEventHandler

                Public Overloads Sub AddtblEmployeesNoW2Row(ByVal row As tblEmployeesNoW2Row)
            Me.Rows.Add(row)
        End Sub

                Public Overloads Function AddtblEmployeesNoW2Row(ByVal IsSelected As Boolean, ByVal CompleteName As String, ByVal SocialSecurityNo As String, ByVal EmployeeID As Integer, ByVal EmployeeNumber As String) As tblEmployeesNoW2Row
            Dim rowtblEmployeesNoW2Row As tblEmployeesNoW2Row = CType(Me.NewRow,tblEmployeesNoW2Row)
            Dim columnValuesArray() As Object = New Object() {IsSelected, CompleteName, SocialSecurityNo, EmployeeID, EmployeeNumber}
            rowtblEmployeesNoW2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblEmployeesNoW2Row)
            Return rowtblEmployeesNoW2Row
        End Function

                Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEmployeesNoW2DataTable = CType(MyBase.Clone,tblEmployeesNoW2DataTable)
            cln.InitVars
            Return cln
        End Function

                Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEmployeesNoW2DataTable()
        End Function

                Friend Sub InitVars()
            Me.columnIsSelected = MyBase.Columns("IsSelected")
            Me.columnCompleteName = MyBase.Columns("CompleteName")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnEmployeeNumber = MyBase.Columns("EmployeeNumber")
        End Sub

                Private Sub InitClass()
            Me.columnIsSelected = New Global.System.Data.DataColumn("IsSelected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSelected)
            Me.columnCompleteName = New Global.System.Data.DataColumn("CompleteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleteName)
            Me.columnSocialSecurityNo = New Global.System.Data.DataColumn("SocialSecurityNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNo)
            Me.columnEmployeeID = New Global.System.Data.DataColumn("EmployeeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeID)
            Me.columnEmployeeNumber = New Global.System.Data.DataColumn("EmployeeNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber)
        End Sub

                Public Function NewtblEmployeesNoW2Row() As tblEmployeesNoW2Row
            Return CType(Me.NewRow,tblEmployeesNoW2Row)
        End Function

                Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEmployeesNoW2Row(builder)
        End Function

                Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEmployeesNoW2Row)
        End Function

                Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEmployeesNoW2RowChanged(Me, New tblEmployeesNoW2RowChangeEvent(CType(e.Row,tblEmployeesNoW2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEmployeesNoW2RowChanging(Me, New tblEmployeesNoW2RowChangeEvent(CType(e.Row,tblEmployeesNoW2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEmployeesNoW2RowDeleted(Me, New tblEmployeesNoW2RowChangeEvent(CType(e.Row,tblEmployeesNoW2Row), e.Action))
        End Sub

                Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEmployeesNoW2RowDeleting(Me, New tblEmployeesNoW2RowChangeEvent(CType(e.Row,tblEmployeesNoW2Row), e.Action))
        End Sub

                Public Sub RemovetblEmployeesNoW2Row(ByVal row As tblEmployeesNoW2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblEmployeesNoW2Row
        Inherits Global.System.Data.DataRow

        Private tabletblEmployeesNoW2 As tblEmployeesNoW2DataTable

                Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEmployeesNoW2 = CType(Me.Table,tblEmployeesNoW2DataTable)
        End Sub

                Public Property IsSelected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployeesNoW2.IsSelectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSelected' in table 'tblEmployeesNoW2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployeesNoW2.IsSelectedColumn) = value
            End Set
        End Property

                Public Property CompleteName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployeesNoW2.CompleteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompleteName' in table 'tblEmployeesNoW2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployeesNoW2.CompleteNameColumn) = value
            End Set
        End Property

                Public Property SocialSecurityNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployeesNoW2.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblEmployeesNoW2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployeesNoW2.SocialSecurityNoColumn) = value
            End Set
        End Property

                Public Property EmployeeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployeesNoW2.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblEmployeesNoW2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployeesNoW2.EmployeeIDColumn) = value
            End Set
        End Property

                Public Property EmployeeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmployeesNoW2.EmployeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeNumber' in table 'tblEmployeesNoW2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmployeesNoW2.EmployeeNumberColumn) = value
            End Set
        End Property
    End Class

        Public Delegate Sub tblEmployeesNoW2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblEmployeesNoW2RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblEmployeesNoW2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblEmployeesNoW2Row

        Private eventAction As Global.System.Data.DataRowAction

                Public Sub New(ByVal row As tblEmployeesNoW2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

                Public ReadOnly Property Row() As tblEmployeesNoW2Row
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

