Option Strict Off
Option Explicit On

' The typed tables, rows and row-change events the designer pieces lack, on their pattern.
Partial Public Class dsClientData

    Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblSortSettings = New tblSortSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettings)
        Me.tabletblBasicInfo = New tblBasicInfoDataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo)
        Me.tabletblEmployees = New tblEmployeesDataTable()
        MyBase.Tables.Add(Me.tabletblEmployees)
        Me.tabletblBasicInfo2 = New tblBasicInfo2DataTable()
        MyBase.Tables.Add(Me.tabletblBasicInfo2)
        Me.tabletblF499R2cW2c = New tblF499R2cW2cDataTable()
        MyBase.Tables.Add(Me.tabletblF499R2cW2c)
        Me.tabletblF499R2cW2c_rpt = New tblF499R2cW2c_rptDataTable()
        MyBase.Tables.Add(Me.tabletblF499R2cW2c_rpt)
        Me.tabletblF499R3 = New tblF499R3DataTable()
        MyBase.Tables.Add(Me.tabletblF499R3)
        Me.tabletblPayrollSettings = New tblPayrollSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblPayrollSettings)
        Me.tabletblControlNumbers = New tblControlNumbersDataTable()
        MyBase.Tables.Add(Me.tabletblControlNumbers)
        Me.tabletblF499R2cW2cGridView = New tblF499R2cW2cGridViewDataTable()
        MyBase.Tables.Add(Me.tabletblF499R2cW2cGridView)
        Me.tableqryElectronicFiling_W2c = New qryElectronicFiling_W2cDataTable()
        MyBase.Tables.Add(Me.tableqryElectronicFiling_W2c)
        Me.tableqrySummary_F499R3 = New qrySummary_F499R3DataTable()
        MyBase.Tables.Add(Me.tableqrySummary_F499R3)
        Me.tabletblF499R2W2_NoCorr = New tblF499R2W2_NoCorrDataTable()
        MyBase.Tables.Add(Me.tabletblF499R2W2_NoCorr)
        Me.tableCNtoAssignDT = New CNtoAssignDTDataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT)
        Me.tableCNtoAssignDT1 = New CNtoAssignDT1DataTable()
        MyBase.Tables.Add(Me.tableCNtoAssignDT1)
        Me.tableContactMethod = New ContactMethodDataTable()
        MyBase.Tables.Add(Me.tableContactMethod)
        Me.tableEmployerCode = New EmployerCodeDataTable()
        MyBase.Tables.Add(Me.tableEmployerCode)
        Me.tablePreparerCode = New PreparerCodeDataTable()
        MyBase.Tables.Add(Me.tablePreparerCode)
        Me.tabletblSortSettingsTemp = New tblSortSettingsTempDataTable()
        MyBase.Tables.Add(Me.tabletblSortSettingsTemp)
        Me.tableExportF499R2W2Layout = New ExportF499R2W2LayoutDataTable()
        MyBase.Tables.Add(Me.tableExportF499R2W2Layout)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblSortSettings = CType(MyBase.Tables("tblSortSettings"),tblSortSettingsDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblSortSettings) Is Nothing) Then
            Me.tabletblSortSettings.InitVars
        End If
        Me.tabletblBasicInfo = CType(MyBase.Tables("tblBasicInfo"),tblBasicInfoDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblBasicInfo) Is Nothing) Then
            Me.tabletblBasicInfo.InitVars
        End If
        Me.tabletblEmployees = CType(MyBase.Tables("tblEmployees"),tblEmployeesDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblEmployees) Is Nothing) Then
            Me.tabletblEmployees.InitVars
        End If
        Me.tabletblBasicInfo2 = CType(MyBase.Tables("tblBasicInfo2"),tblBasicInfo2DataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblBasicInfo2) Is Nothing) Then
            Me.tabletblBasicInfo2.InitVars
        End If
        Me.tabletblF499R2cW2c = CType(MyBase.Tables("tblF499R2cW2c"),tblF499R2cW2cDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF499R2cW2c) Is Nothing) Then
            Me.tabletblF499R2cW2c.InitVars
        End If
        Me.tabletblF499R2cW2c_rpt = CType(MyBase.Tables("tblF499R2cW2c_rpt"),tblF499R2cW2c_rptDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF499R2cW2c_rpt) Is Nothing) Then
            Me.tabletblF499R2cW2c_rpt.InitVars
        End If
        Me.tabletblF499R3 = CType(MyBase.Tables("tblF499R3"),tblF499R3DataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF499R3) Is Nothing) Then
            Me.tabletblF499R3.InitVars
        End If
        Me.tabletblPayrollSettings = CType(MyBase.Tables("tblPayrollSettings"),tblPayrollSettingsDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblPayrollSettings) Is Nothing) Then
            Me.tabletblPayrollSettings.InitVars
        End If
        Me.tabletblControlNumbers = CType(MyBase.Tables("tblControlNumbers"),tblControlNumbersDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblControlNumbers) Is Nothing) Then
            Me.tabletblControlNumbers.InitVars
        End If
        Me.tabletblF499R2cW2cGridView = CType(MyBase.Tables("tblF499R2cW2cGridView"),tblF499R2cW2cGridViewDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF499R2cW2cGridView) Is Nothing) Then
            Me.tabletblF499R2cW2cGridView.InitVars
        End If
        Me.tableqryElectronicFiling_W2c = CType(MyBase.Tables("qryElectronicFiling_W2c"),qryElectronicFiling_W2cDataTable)
        If (initTable = true) AndAlso (Not (Me.tableqryElectronicFiling_W2c) Is Nothing) Then
            Me.tableqryElectronicFiling_W2c.InitVars
        End If
        Me.tableqrySummary_F499R3 = CType(MyBase.Tables("qrySummary_F499R3"),qrySummary_F499R3DataTable)
        If (initTable = true) AndAlso (Not (Me.tableqrySummary_F499R3) Is Nothing) Then
            Me.tableqrySummary_F499R3.InitVars
        End If
        Me.tabletblF499R2W2_NoCorr = CType(MyBase.Tables("tblF499R2W2_NoCorr"),tblF499R2W2_NoCorrDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF499R2W2_NoCorr) Is Nothing) Then
            Me.tabletblF499R2W2_NoCorr.InitVars
        End If
        Me.tableCNtoAssignDT = CType(MyBase.Tables("CNtoAssignDT"),CNtoAssignDTDataTable)
        If (initTable = true) AndAlso (Not (Me.tableCNtoAssignDT) Is Nothing) Then
            Me.tableCNtoAssignDT.InitVars
        End If
        Me.tableCNtoAssignDT1 = CType(MyBase.Tables("CNtoAssignDT1"),CNtoAssignDT1DataTable)
        If (initTable = true) AndAlso (Not (Me.tableCNtoAssignDT1) Is Nothing) Then
            Me.tableCNtoAssignDT1.InitVars
        End If
        Me.tableContactMethod = CType(MyBase.Tables("ContactMethod"),ContactMethodDataTable)
        If (initTable = true) AndAlso (Not (Me.tableContactMethod) Is Nothing) Then
            Me.tableContactMethod.InitVars
        End If
        Me.tableEmployerCode = CType(MyBase.Tables("EmployerCode"),EmployerCodeDataTable)
        If (initTable = true) AndAlso (Not (Me.tableEmployerCode) Is Nothing) Then
            Me.tableEmployerCode.InitVars
        End If
        Me.tablePreparerCode = CType(MyBase.Tables("PreparerCode"),PreparerCodeDataTable)
        If (initTable = true) AndAlso (Not (Me.tablePreparerCode) Is Nothing) Then
            Me.tablePreparerCode.InitVars
        End If
        Me.tabletblSortSettingsTemp = CType(MyBase.Tables("tblSortSettingsTemp"),tblSortSettingsTempDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblSortSettingsTemp) Is Nothing) Then
            Me.tabletblSortSettingsTemp.InitVars
        End If
        Me.tableExportF499R2W2Layout = CType(MyBase.Tables("ExportF499R2W2Layout"),ExportF499R2W2LayoutDataTable)
        If (initTable = true) AndAlso (Not (Me.tableExportF499R2W2Layout) Is Nothing) Then
            Me.tableExportF499R2W2Layout.InitVars
        End If
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsClientData = New dsClientData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        xs.Add(ds.GetSchemaSerializable())
        Return type
    End Function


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
            Me.columnSortSettingID.AutoIncrement = true
            Me.columnSortSettingID.AutoIncrementSeed = -1
            Me.columnSortSettingID.AutoIncrementStep = -1
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSortSettingID}, true))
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
    End Class

    Public Delegate Sub tblSortSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsRowChangeEvent)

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

    Partial Public Class tblBasicInfoDataTable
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
        Private columnResubIndicatorCorr As Global.System.Data.DataColumn
        Private columnResubWFIDCorr As Global.System.Data.DataColumn
        Private columnTaxYear As Global.System.Data.DataColumn
        Private columnPayrollType As Global.System.Data.DataColumn
        Private columnPreparerCode As Global.System.Data.DataColumn
        Private columnEmployerCode As Global.System.Data.DataColumn
        Private columnAccessCode As Global.System.Data.DataColumn
        Private columnExpr1 As Global.System.Data.DataColumn
        Private columnMaxDisability As Global.System.Data.DataColumn
        Private columnMaxStateUnemployment As Global.System.Data.DataColumn
        Private columnMaxFederalUnemployment As Global.System.Data.DataColumn
        Private columnMaxSocialSecurity As Global.System.Data.DataColumn
        Private columnMaxBonus As Global.System.Data.DataColumn
        Private columnMaxSocSecTaxWith As Global.System.Data.DataColumn
        Private columnMaxCODA As Global.System.Data.DataColumn
        Private columnRateDisability_Employee As Global.System.Data.DataColumn
        Private columnRateDisability_Employer As Global.System.Data.DataColumn
        Private columnRateStateUnemployment_Employer As Global.System.Data.DataColumn
        Private columnRateFederalUnemployment_Employer As Global.System.Data.DataColumn
        Private columnRateSpecialAssesment_Employer As Global.System.Data.DataColumn
        Private columnRateSocialSecurity_Employee As Global.System.Data.DataColumn
        Private columnRateSocialSecurity_Employer As Global.System.Data.DataColumn
        Private columnRateBonus_Employer As Global.System.Data.DataColumn
        Private columnRateMedicare_Employee As Global.System.Data.DataColumn
        Private columnRateMedicare_Employer As Global.System.Data.DataColumn
        Private columnRateChauffer_Employee As Global.System.Data.DataColumn
        Private columnRateChauffer_Employer As Global.System.Data.DataColumn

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

        Public ReadOnly Property ResubIndicatorCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubIndicatorCorr
            End Get
        End Property

        Public ReadOnly Property ResubWFIDCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubWFIDCorr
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

        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        Public ReadOnly Property MaxDisabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDisability
            End Get
        End Property

        Public ReadOnly Property MaxStateUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxStateUnemployment
            End Get
        End Property

        Public ReadOnly Property MaxFederalUnemploymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxFederalUnemployment
            End Get
        End Property

        Public ReadOnly Property MaxSocialSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocialSecurity
            End Get
        End Property

        Public ReadOnly Property MaxBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxBonus
            End Get
        End Property

        Public ReadOnly Property MaxSocSecTaxWithColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxSocSecTaxWith
            End Get
        End Property

        Public ReadOnly Property MaxCODAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxCODA
            End Get
        End Property

        Public ReadOnly Property RateDisability_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability_Employee
            End Get
        End Property

        Public ReadOnly Property RateDisability_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateDisability_Employer
            End Get
        End Property

        Public ReadOnly Property RateStateUnemployment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateStateUnemployment_Employer
            End Get
        End Property

        Public ReadOnly Property RateFederalUnemployment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateFederalUnemployment_Employer
            End Get
        End Property

        Public ReadOnly Property RateSpecialAssesment_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSpecialAssesment_Employer
            End Get
        End Property

        Public ReadOnly Property RateSocialSecurity_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity_Employee
            End Get
        End Property

        Public ReadOnly Property RateSocialSecurity_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSocialSecurity_Employer
            End Get
        End Property

        Public ReadOnly Property RateBonus_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateBonus_Employer
            End Get
        End Property

        Public ReadOnly Property RateMedicare_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare_Employee
            End Get
        End Property

        Public ReadOnly Property RateMedicare_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateMedicare_Employer
            End Get
        End Property

        Public ReadOnly Property RateChauffer_EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer_Employee
            End Get
        End Property

        Public ReadOnly Property RateChauffer_EmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateChauffer_Employer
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
    End Class

    Partial Public Class tblBasicInfoRow
        Public Function IsIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.IndustrialCodeColumn)
        End Function

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPersonColumn)
        End Function

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPhoneColumn)
        End Function

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactEmailColumn)
        End Function

        Public Function IsSpecialistNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.SpecialistNumberColumn)
        End Function

        Public Function IsPINSocSecNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.PINSocSecColumn)
        End Function

        Public Function IsOperClosingDateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.OperClosingDateColumn)
        End Function

        Public Function IsResubWFIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ResubWFIDColumn)
        End Function

        Public Function IsResubWFIDCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ResubWFIDCorrColumn)
        End Function

        Public Function IsTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.TaxYearColumn)
        End Function

        Public Function IsPreparerCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.PreparerCodeColumn)
        End Function

        Public Function IsEmployerCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.EmployerCodeColumn)
        End Function

        Public Function IsAccessCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.AccessCodeColumn)
        End Function
    End Class

    Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)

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

    Partial Public Class tblEmployeesDataTable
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
    End Class

    Partial Public Class tblEmployeesRow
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

        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.MiddleNameColumn)
        End Function

        Public Function IsLastFatherNull() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.LastFatherColumn)
        End Function

        Public Function IsLastMotherNull() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.LastMotherColumn)
        End Function

        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.Address1Column)
        End Function

        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.Address2Column)
        End Function

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.CityColumn)
        End Function

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.StateColumn)
        End Function

        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblEmployees.ZipCodeColumn)
        End Function
    End Class

    Public Delegate Sub tblEmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEmployeesRowChangeEvent)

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

    Partial Public Class tblBasicInfo2DataTable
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
        Private columnResubIndicatorCorr As Global.System.Data.DataColumn
        Private columnResubWFIDCorr As Global.System.Data.DataColumn
        Private columnTaxYear As Global.System.Data.DataColumn
        Private columnPayrollType As Global.System.Data.DataColumn
        Private columnPreparerCode As Global.System.Data.DataColumn
        Private columnEmployerCode As Global.System.Data.DataColumn
        Private columnAccessCode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblBasicInfo2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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

        Public ReadOnly Property ResubIndicatorCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubIndicatorCorr
            End Get
        End Property

        Public ReadOnly Property ResubWFIDCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubWFIDCorr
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBasicInfo2Row
            Get
                Return CType(Me.Rows(index),tblBasicInfo2Row)
            End Get
        End Property

        Public Event tblBasicInfo2RowChanging As tblBasicInfo2RowChangeEventHandler
        Public Event tblBasicInfo2RowChanged As tblBasicInfo2RowChangeEventHandler
        Public Event tblBasicInfo2RowDeleting As tblBasicInfo2RowChangeEventHandler
        Public Event tblBasicInfo2RowDeleted As tblBasicInfo2RowChangeEventHandler

        Public Overloads Sub AddtblBasicInfo2Row(ByVal row As tblBasicInfo2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBasicInfo2DataTable = CType(MyBase.Clone,tblBasicInfo2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBasicInfo2DataTable()
        End Function
    End Class

    Partial Public Class tblBasicInfo2Row
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBasicInfo2 = CType(Me.Table,tblBasicInfo2DataTable)
        End Sub

        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.EntityIDColumn) = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.CompanyNameColumn) = value
            End Set
        End Property

        Public Property BusinessName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.BusinessNameColumn) = value
            End Set
        End Property

        Public Property CompanyIDNumber() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.CompanyIDNumberColumn) = value
            End Set
        End Property

        Public Property EmployerAccountNum() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.EmployerAccountNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerAccountNum' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.EmployerAccountNumColumn) = value
            End Set
        End Property

        Public Property ChofferAccountNum() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.ChofferAccountNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChofferAccountNum' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.ChofferAccountNumColumn) = value
            End Set
        End Property

        Public Property PostalAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress1' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PostalAddress1Column) = value
            End Set
        End Property

        Public Property PostalAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress2' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PostalAddress2Column) = value
            End Set
        End Property

        Public Property PostalCity() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCity' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PostalCityColumn) = value
            End Set
        End Property

        Public Property PostalState() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalState' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PostalStateColumn) = value
            End Set
        End Property

        Public Property PostalZipCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PostalZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalZipCode' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PostalZipCodeColumn) = value
            End Set
        End Property

        Public Property PhysicalAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PhysicalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalAddress1' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PhysicalAddress1Column) = value
            End Set
        End Property

        Public Property PhysicalAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PhysicalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalAddress2' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PhysicalAddress2Column) = value
            End Set
        End Property

        Public Property PhysicalCity() As String
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo2.PhysicalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalCity' in table 'tblBasicInfo2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo2.PhysicalCityColumn) = value
            End Set
        End Property

        Public Function IsIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.IndustrialCodeColumn)
        End Function

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.ContactPersonColumn)
        End Function

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.ContactPhoneColumn)
        End Function

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.ContactEmailColumn)
        End Function

        Public Function IsSpecialistNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.SpecialistNumberColumn)
        End Function

        Public Function IsPINSocSecNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.PINSocSecColumn)
        End Function

        Public Function IsOperClosingDateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.OperClosingDateColumn)
        End Function

        Public Function IsResubWFIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.ResubWFIDColumn)
        End Function

        Public Function IsResubWFIDCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.ResubWFIDCorrColumn)
        End Function

        Public Function IsTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.TaxYearColumn)
        End Function

        Public Function IsPreparerCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.PreparerCodeColumn)
        End Function

        Public Function IsEmployerCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.EmployerCodeColumn)
        End Function

        Public Function IsAccessCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo2.AccessCodeColumn)
        End Function
    End Class

    Public Delegate Sub tblBasicInfo2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfo2RowChangeEvent)

    Public Class tblBasicInfo2RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBasicInfo2Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblBasicInfo2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblBasicInfo2Row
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

    Partial Public Class tblF499R2cW2cDataTable
        Public ReadOnly Property LastMotherCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMotherCorr
            End Get
        End Property

        Public ReadOnly Property Address1CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Corr
            End Get
        End Property

        Public ReadOnly Property Address2CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Corr
            End Get
        End Property

        Public ReadOnly Property CityCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityCorr
            End Get
        End Property

        Public ReadOnly Property StateCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateCorr
            End Get
        End Property

        Public ReadOnly Property ZipCodeCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCodeCorr
            End Get
        End Property

        Public ReadOnly Property SocSecIncorrFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecIncorrFlag
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property NameIncorrFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameIncorrFlag
            End Get
        End Property

        Public ReadOnly Property CompleteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleteName
            End Get
        End Property

        Public ReadOnly Property DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePenStart
            End Get
        End Property

        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property

        Public ReadOnly Property ControlNumberCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumberCorr
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityFlag
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityCorr
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityDiff
            End Get
        End Property

        Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

        Public ReadOnly Property WagesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesFlag
            End Get
        End Property

        Public ReadOnly Property WagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesCorr
            End Get
        End Property

        Public ReadOnly Property WagesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesDiff
            End Get
        End Property

        Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

        Public ReadOnly Property CommissionsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsFlag
            End Get
        End Property

        Public ReadOnly Property CommissionsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsCorr
            End Get
        End Property

        Public ReadOnly Property CommissionsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsDiff
            End Get
        End Property

        Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

        Public ReadOnly Property AllowancesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesFlag
            End Get
        End Property

        Public ReadOnly Property AllowancesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesCorr
            End Get
        End Property

        Public ReadOnly Property AllowancesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesDiff
            End Get
        End Property

        Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

        Public ReadOnly Property TipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsFlag
            End Get
        End Property

        Public ReadOnly Property TipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsCorr
            End Get
        End Property

        Public ReadOnly Property TipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsDiff
            End Get
        End Property

        Public ReadOnly Property TotalWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWages
            End Get
        End Property

        Public ReadOnly Property TotalWagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWagesCorr
            End Get
        End Property

        Public ReadOnly Property TotalWagesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWagesDiff
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesFlag
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesCorr
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesDiff
            End Get
        End Property

        Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

        Public ReadOnly Property TaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property TaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldCorr
            End Get
        End Property

        Public ReadOnly Property TaxWithheldDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldDiff
            End Get
        End Property

        Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

        Public ReadOnly Property RetirementFundFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundFlag
            End Get
        End Property

        Public ReadOnly Property RetirementFundCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundCorr
            End Get
        End Property

        Public ReadOnly Property RetirementFundDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundDiff
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansFlag
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansCorr
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansDiff
            End Get
        End Property

        Public ReadOnly Property SalActNo324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324
            End Get
        End Property

        Public ReadOnly Property SalActNo324FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Flag
            End Get
        End Property

        Public ReadOnly Property SalActNo324CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Corr
            End Get
        End Property

        Public ReadOnly Property SalActNo324DiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Diff
            End Get
        End Property

        Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

        Public ReadOnly Property SocSecWagesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesFlag
            End Get
        End Property

        Public ReadOnly Property SocSecWagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesCorr
            End Get
        End Property

        Public ReadOnly Property SocSecWagesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesDiff
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldCorr
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldDiff
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsFlag
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsCorr
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsDiff
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldCorr
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldDiff
            End Get
        End Property

        Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

        Public ReadOnly Property SocSecTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsFlag
            End Get
        End Property

        Public ReadOnly Property SocSecTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsCorr
            End Get
        End Property

        Public ReadOnly Property SocSecTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsDiff
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsFlag
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsCorr
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsDiff
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsFlag
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsCorr
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsDiff
            End Get
        End Property

        Public ReadOnly Property ReasonsChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonsChange
            End Get
        End Property

        Public ReadOnly Property PayYearCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayYearCorr
            End Get
        End Property

        Public ReadOnly Property OperationCloseDateCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationCloseDateCorr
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

        Public ReadOnly Property SignatureTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatureTitle
            End Get
        End Property

        Public ReadOnly Property SignatureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatureDate
            End Get
        End Property

        Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

        Public ReadOnly Property HealthCoverageFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverageFlag
            End Get
        End Property

        Public ReadOnly Property HealthCoverageCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverageCorr
            End Get
        End Property

        Public ReadOnly Property HealthCoverageDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverageDiff
            End Get
        End Property

        Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF499R2cW2cRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF499R2cW2cRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF499R2cW2cRowChanged(Me, New tblF499R2cW2cRowChangeEvent(CType(e.Row,tblF499R2cW2cRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF499R2cW2cRowChanging(Me, New tblF499R2cW2cRowChangeEvent(CType(e.Row,tblF499R2cW2cRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF499R2cW2cRowDeleted(Me, New tblF499R2cW2cRowChangeEvent(CType(e.Row,tblF499R2cW2cRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF499R2cW2cRowDeleting(Me, New tblF499R2cW2cRowChangeEvent(CType(e.Row,tblF499R2cW2cRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblF499R2cW2cRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R2cW2c = CType(Me.Table,tblF499R2cW2cDataTable)
        End Sub

        Public Property F499R2cW2cID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.F499R2cW2cIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2cW2cID' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.F499R2cW2cIDColumn) = value
            End Set
        End Property

        Public Property EmployeeID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.EmployeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeID' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.EmployeeIDColumn) = value
            End Set
        End Property

        Public Property F499R2W2ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.F499R2W2IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2ID' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.F499R2W2IDColumn) = value
            End Set
        End Property

        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.EntityIDColumn) = value
            End Set
        End Property

        Public Property CorrDup() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.CorrDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CorrDup' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CorrDupColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNoCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SocialSecurityNoCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocialSecurityNoCorrColumn) = value
            End Set
        End Property

        Public Property FirstNameCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.FirstNameCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstNameCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.FirstNameCorrColumn) = value
            End Set
        End Property

        Public Property MiddleNameCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.MiddleNameCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleNameCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MiddleNameCorrColumn) = value
            End Set
        End Property

        Public Property LastFatherCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.LastFatherCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFatherCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.LastFatherCorrColumn) = value
            End Set
        End Property

        Public Property LastMotherCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.LastMotherCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMotherCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.LastMotherCorrColumn) = value
            End Set
        End Property

        Public Property Address1Corr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.Address1CorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Corr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.Address1CorrColumn) = value
            End Set
        End Property

        Public Property Address2Corr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.Address2CorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Corr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.Address2CorrColumn) = value
            End Set
        End Property

        Public Property CityCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.CityCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CityCorrColumn) = value
            End Set
        End Property

        Public Property StateCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.StateCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.StateCorrColumn) = value
            End Set
        End Property

        Public Function IsStateCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.StateCorrColumn)
        End Function

        Public Property ZipCodeCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ZipCodeCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCodeCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ZipCodeCorrColumn) = value
            End Set
        End Property

        Public Function IsZipCodeCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.ZipCodeCorrColumn)
        End Function

        Public Property SocSecIncorrFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SocSecIncorrFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocSecIncorrFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocSecIncorrFlagColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SocialSecurityNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNo' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SocialSecurityNoColumn) = value
            End Set
        End Property

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.SocialSecurityNoColumn)
        End Function

        Public Property NameIncorrFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.NameIncorrFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameIncorrFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.NameIncorrFlagColumn) = value
            End Set
        End Property

        Public Property CompleteName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.CompleteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompleteName' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CompleteNameColumn) = value
            End Set
        End Property

        Public Function IsCompleteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.CompleteNameColumn)
        End Function

        Public Property DatePenStart() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.DatePenStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePenStart' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.DatePenStartColumn) = value
            End Set
        End Property

        Public Function IsDatePenStartNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.DatePenStartColumn)
        End Function

        Public Property ControlNumber() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlNumber' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ControlNumberColumn) = value
            End Set
        End Property

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.ControlNumberColumn)
        End Function

        Public Property ControlNumberCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ControlNumberCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlNumberCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ControlNumberCorrColumn) = value
            End Set
        End Property

        Public Function IsControlNumberCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.ControlNumberCorrColumn)
        End Function

        Public Property CostPensionAnnuity() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.CostPensionAnnuityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuity' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CostPensionAnnuityColumn) = value
            End Set
        End Property

        Public Property CostPensionAnnuityFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.CostPensionAnnuityFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostPensionAnnuityFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.CostPensionAnnuityFlagColumn) = value
            End Set
        End Property

        Public Function IsReasonsChangeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.ReasonsChangeColumn)
        End Function

        Public Property PayYearCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.PayYearCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayYearCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.PayYearCorrColumn) = value
            End Set
        End Property

        Public Function IsPayYearCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.PayYearCorrColumn)
        End Function

        Public Property OperationCloseDateCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.OperationCloseDateCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperationCloseDateCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.OperationCloseDateCorrColumn) = value
            End Set
        End Property

        Public Function IsOperationCloseDateCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.OperationCloseDateCorrColumn)
        End Function

        Public Property EFiled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.EFiledColumn) = value
            End Set
        End Property

        Public Property EFiledDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.EFiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiledDate' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.EFiledDateColumn) = value
            End Set
        End Property

        Public Property FirstName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.FirstNameColumn) = value
            End Set
        End Property

        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.FirstNameColumn)
        End Function

        Public Property MiddleName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.MiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleName' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.MiddleNameColumn) = value
            End Set
        End Property

        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.MiddleNameColumn)
        End Function

        Public Property LastFather() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.LastFatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFather' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.LastFatherColumn) = value
            End Set
        End Property

        Public Function IsLastFatherNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.LastFatherColumn)
        End Function

        Public Property LastMother() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.LastMotherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMother' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.LastMotherColumn) = value
            End Set
        End Property

        Public Function IsLastMotherNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c.LastMotherColumn)
        End Function

        Public Property SignatureTitle() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SignatureTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignatureTitle' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SignatureTitleColumn) = value
            End Set
        End Property

        Public Property SignatureDate() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SignatureDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignatureDate' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SignatureDateColumn) = value
            End Set
        End Property

        Public Property HealthCoverage() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.HealthCoverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverage' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.HealthCoverageColumn) = value
            End Set
        End Property

        Public Property HealthCoverageFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.HealthCoverageFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverageFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.HealthCoverageFlagColumn) = value
            End Set
        End Property

        Public Property HealthCoverageCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.HealthCoverageCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverageCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.HealthCoverageCorrColumn) = value
            End Set
        End Property

        Public Property HealthCoverageDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.HealthCoverageDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HealthCoverageDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.HealthCoverageDiffColumn) = value
            End Set
        End Property

        Public Property Contributions() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ContributionsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contributions' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContributionsColumn) = value
            End Set
        End Property

        Public Property ContributionsFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ContributionsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributionsFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContributionsFlagColumn) = value
            End Set
        End Property

        Public Property ContributionsCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ContributionsCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributionsCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContributionsCorrColumn) = value
            End Set
        End Property

        Public Property ContributionsDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.ContributionsDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContributionsDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.ContributionsDiffColumn) = value
            End Set
        End Property

        Public Property SaveDuplicate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SaveDuplicateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicate' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SaveDuplicateColumn) = value
            End Set
        End Property

        Public Property SaveDuplicateFlag() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SaveDuplicateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicateFlag' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SaveDuplicateFlagColumn) = value
            End Set
        End Property

        Public Property SaveDuplicateCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SaveDuplicateCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicateCorr' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SaveDuplicateCorrColumn) = value
            End Set
        End Property

        Public Property SaveDuplicateDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c.SaveDuplicateDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicateDiff' in table 'tblF499R2cW2c' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c.SaveDuplicateDiffColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub tblF499R2cW2cRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R2cW2cRowChangeEvent)

    Public Class tblF499R2cW2cRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF499R2cW2cRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF499R2cW2cRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF499R2cW2cRow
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

    Partial Public Class tblF499R2cW2c_rptDataTable
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnBusinessName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnPostalAddress1 As Global.System.Data.DataColumn
        Private columnPostalAddress2 As Global.System.Data.DataColumn
        Private columnPostalCity As Global.System.Data.DataColumn
        Private columnPostalState As Global.System.Data.DataColumn
        Private columnPostalZipCode As Global.System.Data.DataColumn
        Private columnTypeofBusiness As Global.System.Data.DataColumn
        Private columnIndustrialCode As Global.System.Data.DataColumn
        Private columnContactPerson As Global.System.Data.DataColumn
        Private columnContactPhone As Global.System.Data.DataColumn
        Private columnContactEmail As Global.System.Data.DataColumn
        Private columnPINSocSec As Global.System.Data.DataColumn
        Private columnTypeOfDepositor As Global.System.Data.DataColumn
        Private columnOperClosingDate As Global.System.Data.DataColumn
        Private columnClosingBussInd As Global.System.Data.DataColumn
        Private columnMethodOfNotification As Global.System.Data.DataColumn
        Private columnResubIndicatorCorr As Global.System.Data.DataColumn
        Private columnResubWFIDCorr As Global.System.Data.DataColumn
        Private columnTaxYear As Global.System.Data.DataColumn
        Private columnPreparerCode As Global.System.Data.DataColumn
        Private columnEmployerCode As Global.System.Data.DataColumn
        Private columnAccessCode As Global.System.Data.DataColumn
        Private columnCorrDup As Global.System.Data.DataColumn
        Private columnSocialSecurityNoCorr As Global.System.Data.DataColumn
        Private columnFirstNameCorr As Global.System.Data.DataColumn
        Private columnMiddleNameCorr As Global.System.Data.DataColumn
        Private columnLastFatherCorr As Global.System.Data.DataColumn
        Private columnLastMotherCorr As Global.System.Data.DataColumn
        Private columnAddress1Corr As Global.System.Data.DataColumn
        Private columnAddress2Corr As Global.System.Data.DataColumn
        Private columnCityCorr As Global.System.Data.DataColumn
        Private columnStateCorr As Global.System.Data.DataColumn
        Private columnZipCodeCorr As Global.System.Data.DataColumn
        Private columnSocSecIncorrFlag As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnNameIncorrFlag As Global.System.Data.DataColumn
        Private columnCompleteName As Global.System.Data.DataColumn
        Private columnDatePenStart As Global.System.Data.DataColumn
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnControlNumberCorr As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnCostPensionAnnuityFlag As Global.System.Data.DataColumn
        Private columnCostPensionAnnuityCorr As Global.System.Data.DataColumn
        Private columnCostPensionAnnuityDiff As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnWagesFlag As Global.System.Data.DataColumn
        Private columnWagesCorr As Global.System.Data.DataColumn
        Private columnWagesDiff As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnCommissionsFlag As Global.System.Data.DataColumn
        Private columnCommissionsCorr As Global.System.Data.DataColumn
        Private columnCommissionsDiff As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnAllowancesFlag As Global.System.Data.DataColumn
        Private columnAllowancesCorr As Global.System.Data.DataColumn
        Private columnAllowancesDiff As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnTipsFlag As Global.System.Data.DataColumn
        Private columnTipsCorr As Global.System.Data.DataColumn
        Private columnTipsDiff As Global.System.Data.DataColumn
        Private columnTotalWages As Global.System.Data.DataColumn
        Private columnTotalWagesCorr As Global.System.Data.DataColumn
        Private columnTotalWagesDiff As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnReimbursedExpensesFlag As Global.System.Data.DataColumn
        Private columnReimbursedExpensesCorr As Global.System.Data.DataColumn
        Private columnReimbursedExpensesDiff As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnTaxWithheldFlag As Global.System.Data.DataColumn
        Private columnTaxWithheldCorr As Global.System.Data.DataColumn
        Private columnTaxWithheldDiff As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnRetirementFundFlag As Global.System.Data.DataColumn
        Private columnRetirementFundCorr As Global.System.Data.DataColumn
        Private columnRetirementFundDiff As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnContCODAPlansFlag As Global.System.Data.DataColumn
        Private columnContCODAPlansCorr As Global.System.Data.DataColumn
        Private columnContCODAPlansDiff As Global.System.Data.DataColumn
        Private columnSalActNo324 As Global.System.Data.DataColumn
        Private columnSalActNo324Flag As Global.System.Data.DataColumn
        Private columnSalActNo324Corr As Global.System.Data.DataColumn
        Private columnSalActNo324Diff As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecWagesFlag As Global.System.Data.DataColumn
        Private columnSocSecWagesCorr As Global.System.Data.DataColumn
        Private columnSocSecWagesDiff As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheldFlag As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheldCorr As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheldDiff As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnMedWagesTipsFlag As Global.System.Data.DataColumn
        Private columnMedWagesTipsCorr As Global.System.Data.DataColumn
        Private columnMedWagesTipsDiff As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnMedTaxWithheldFlag As Global.System.Data.DataColumn
        Private columnMedTaxWithheldCorr As Global.System.Data.DataColumn
        Private columnMedTaxWithheldDiff As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnSocSecTipsFlag As Global.System.Data.DataColumn
        Private columnSocSecTipsCorr As Global.System.Data.DataColumn
        Private columnSocSecTipsDiff As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTipsFlag As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTipsCorr As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTipsDiff As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTipsFlag As Global.System.Data.DataColumn
        Private columnUncMedTaxTipsCorr As Global.System.Data.DataColumn
        Private columnUncMedTaxTipsDiff As Global.System.Data.DataColumn
        Private columnReasonsChange As Global.System.Data.DataColumn
        Private columnPayYearCorr As Global.System.Data.DataColumn
        Private columnOperationCloseDateCorr As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEFiledDate As Global.System.Data.DataColumn
        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnPhoneNumber As Global.System.Data.DataColumn
        Private columnSpecialistNumber As Global.System.Data.DataColumn
        Private columnEmployerAccountNum As Global.System.Data.DataColumn
        Private columnChofferAccountNum As Global.System.Data.DataColumn
        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnPhysicalAddress1 As Global.System.Data.DataColumn
        Private columnPhysicalAddress2 As Global.System.Data.DataColumn
        Private columnPhysicalCity As Global.System.Data.DataColumn
        Private columnPhysicalState As Global.System.Data.DataColumn
        Private columnPhysicalZipCode As Global.System.Data.DataColumn
        Private columnSignatureDate As Global.System.Data.DataColumn
        Private columnSignatureTitle As Global.System.Data.DataColumn
        Private columnHealthCoverage As Global.System.Data.DataColumn
        Private columnHealthCoverageFlag As Global.System.Data.DataColumn
        Private columnHealthCoverageCorr As Global.System.Data.DataColumn
        Private columnHealthCoverageDiff As Global.System.Data.DataColumn
        Private columnContributions As Global.System.Data.DataColumn
        Private columnContributionsFlag As Global.System.Data.DataColumn
        Private columnContributionsCorr As Global.System.Data.DataColumn
        Private columnContributionsDiff As Global.System.Data.DataColumn
        Private columnSaveDuplicate As Global.System.Data.DataColumn
        Private columnSaveDuplicateFlag As Global.System.Data.DataColumn
        Private columnSaveDuplicateCorr As Global.System.Data.DataColumn
        Private columnSaveDuplicateDiff As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF499R2cW2c_rpt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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

        Public ReadOnly Property ResubIndicatorCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubIndicatorCorr
            End Get
        End Property

        Public ReadOnly Property ResubWFIDCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResubWFIDCorr
            End Get
        End Property

        Public ReadOnly Property TaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxYear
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

        Public ReadOnly Property CorrDupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrDup
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNoCorr
            End Get
        End Property

        Public ReadOnly Property FirstNameCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstNameCorr
            End Get
        End Property

        Public ReadOnly Property MiddleNameCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddleNameCorr
            End Get
        End Property

        Public ReadOnly Property LastFatherCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastFatherCorr
            End Get
        End Property

        Public ReadOnly Property LastMotherCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastMotherCorr
            End Get
        End Property

        Public ReadOnly Property Address1CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Corr
            End Get
        End Property

        Public ReadOnly Property Address2CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Corr
            End Get
        End Property

        Public ReadOnly Property CityCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityCorr
            End Get
        End Property

        Public ReadOnly Property StateCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateCorr
            End Get
        End Property

        Public ReadOnly Property ZipCodeCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCodeCorr
            End Get
        End Property

        Public ReadOnly Property SocSecIncorrFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecIncorrFlag
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property

        Public ReadOnly Property NameIncorrFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameIncorrFlag
            End Get
        End Property

        Public ReadOnly Property CompleteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleteName
            End Get
        End Property

        Public ReadOnly Property DatePenStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePenStart
            End Get
        End Property

        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property

        Public ReadOnly Property ControlNumberCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumberCorr
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityFlag
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityCorr
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityDiff
            End Get
        End Property

        Public ReadOnly Property WagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWages
            End Get
        End Property

        Public ReadOnly Property WagesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesFlag
            End Get
        End Property

        Public ReadOnly Property WagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesCorr
            End Get
        End Property

        Public ReadOnly Property WagesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesDiff
            End Get
        End Property

        Public ReadOnly Property CommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissions
            End Get
        End Property

        Public ReadOnly Property CommissionsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsFlag
            End Get
        End Property

        Public ReadOnly Property CommissionsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsCorr
            End Get
        End Property

        Public ReadOnly Property CommissionsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsDiff
            End Get
        End Property

        Public ReadOnly Property AllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowances
            End Get
        End Property

        Public ReadOnly Property AllowancesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesFlag
            End Get
        End Property

        Public ReadOnly Property AllowancesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesCorr
            End Get
        End Property

        Public ReadOnly Property AllowancesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesDiff
            End Get
        End Property

        Public ReadOnly Property TipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTips
            End Get
        End Property

        Public ReadOnly Property TipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsFlag
            End Get
        End Property

        Public ReadOnly Property TipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsCorr
            End Get
        End Property

        Public ReadOnly Property TipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsDiff
            End Get
        End Property

        Public ReadOnly Property TotalWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWages
            End Get
        End Property

        Public ReadOnly Property TotalWagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWagesCorr
            End Get
        End Property

        Public ReadOnly Property TotalWagesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWagesDiff
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesFlag
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesCorr
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesDiff
            End Get
        End Property

        Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

        Public ReadOnly Property TaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property TaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldCorr
            End Get
        End Property

        Public ReadOnly Property TaxWithheldDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldDiff
            End Get
        End Property

        Public ReadOnly Property RetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFund
            End Get
        End Property

        Public ReadOnly Property RetirementFundFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundFlag
            End Get
        End Property

        Public ReadOnly Property RetirementFundCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundCorr
            End Get
        End Property

        Public ReadOnly Property RetirementFundDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundDiff
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlans
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansFlag
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansCorr
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansDiff
            End Get
        End Property

        Public ReadOnly Property SalActNo324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324
            End Get
        End Property

        Public ReadOnly Property SalActNo324FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Flag
            End Get
        End Property

        Public ReadOnly Property SalActNo324CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Corr
            End Get
        End Property

        Public ReadOnly Property SalActNo324DiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Diff
            End Get
        End Property

        Public ReadOnly Property SocSecWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWages
            End Get
        End Property

        Public ReadOnly Property SocSecWagesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesFlag
            End Get
        End Property

        Public ReadOnly Property SocSecWagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesCorr
            End Get
        End Property

        Public ReadOnly Property SocSecWagesDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesDiff
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheld
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldCorr
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldDiff
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTips
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsFlag
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsCorr
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsDiff
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheld
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldCorr
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldDiff
            End Get
        End Property

        Public ReadOnly Property SocSecTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTips
            End Get
        End Property

        Public ReadOnly Property SocSecTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsFlag
            End Get
        End Property

        Public ReadOnly Property SocSecTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsCorr
            End Get
        End Property

        Public ReadOnly Property SocSecTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsDiff
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTips
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsFlag
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsCorr
            End Get
        End Property

        Public ReadOnly Property UncSocSecTaxTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsDiff
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTips
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsFlag
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsCorr
            End Get
        End Property

        Public ReadOnly Property UncMedTaxTipsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsDiff
            End Get
        End Property

        Public ReadOnly Property ReasonsChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonsChange
            End Get
        End Property

        Public ReadOnly Property PayYearCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayYearCorr
            End Get
        End Property

        Public ReadOnly Property OperationCloseDateCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationCloseDateCorr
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

        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property

        Public ReadOnly Property PhoneNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNumber
            End Get
        End Property

        Public ReadOnly Property SpecialistNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialistNumber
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

        Public ReadOnly Property SignatureDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatureDate
            End Get
        End Property

        Public ReadOnly Property SignatureTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatureTitle
            End Get
        End Property

        Public ReadOnly Property HealthCoverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverage
            End Get
        End Property

        Public ReadOnly Property HealthCoverageFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverageFlag
            End Get
        End Property

        Public ReadOnly Property HealthCoverageCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverageCorr
            End Get
        End Property

        Public ReadOnly Property HealthCoverageDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHealthCoverageDiff
            End Get
        End Property

        Public ReadOnly Property ContributionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributions
            End Get
        End Property

        Public ReadOnly Property ContributionsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributionsFlag
            End Get
        End Property

        Public ReadOnly Property ContributionsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributionsCorr
            End Get
        End Property
    End Class

    Partial Public Class tblF499R2cW2c_rptRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R2cW2c_rpt = CType(Me.Table,tblF499R2cW2c_rptDataTable)
        End Sub

        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.EntityIDColumn) = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.CompanyNameColumn) = value
            End Set
        End Property

        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.CompanyNameColumn)
        End Function

        Public Property BusinessName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.BusinessNameColumn) = value
            End Set
        End Property

        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.BusinessNameColumn)
        End Function

        Public Property CompanyIDNumber() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CompanyIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyIDNumber' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.CompanyIDNumberColumn) = value
            End Set
        End Property

        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.CompanyIDNumberColumn)
        End Function

        Public Property PostalAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress1' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PostalAddress1Column) = value
            End Set
        End Property

        Public Function IsPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PostalAddress1Column)
        End Function

        Public Property PostalAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalAddress2' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PostalAddress2Column) = value
            End Set
        End Property

        Public Function IsPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PostalAddress2Column)
        End Function

        Public Property PostalCity() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCity' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PostalCityColumn) = value
            End Set
        End Property

        Public Function IsPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PostalCityColumn)
        End Function

        Public Property PostalState() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalState' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PostalStateColumn) = value
            End Set
        End Property

        Public Function IsPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PostalStateColumn)
        End Function

        Public Property PostalZipCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PostalZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalZipCode' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PostalZipCodeColumn) = value
            End Set
        End Property

        Public Function IsPostalZipCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PostalZipCodeColumn)
        End Function

        Public Property TypeofBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeofBusiness' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.TypeofBusinessColumn) = value
            End Set
        End Property

        Public Property IndustrialCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.IndustrialCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndustrialCode' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.IndustrialCodeColumn) = value
            End Set
        End Property

        Public Function IsIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.IndustrialCodeColumn)
        End Function

        Public Property ContactPerson() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContactPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPerson' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContactPersonColumn) = value
            End Set
        End Property

        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ContactPersonColumn)
        End Function

        Public Property ContactPhone() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContactPhoneColumn) = value
            End Set
        End Property

        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ContactPhoneColumn)
        End Function

        Public Property ContactEmail() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactEmail' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ContactEmailColumn) = value
            End Set
        End Property

        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ContactEmailColumn)
        End Function

        Public Property PINSocSec() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PINSocSecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PINSocSec' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PINSocSecColumn) = value
            End Set
        End Property

        Public Function IsPINSocSecNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PINSocSecColumn)
        End Function

        Public Property TypeOfDepositor() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TypeOfDepositorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfDepositor' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.TypeOfDepositorColumn) = value
            End Set
        End Property

        Public Property OperClosingDate() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.OperClosingDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperClosingDate' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.OperClosingDateColumn) = value
            End Set
        End Property

        Public Function IsOperClosingDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.OperClosingDateColumn)
        End Function

        Public Property ClosingBussInd() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ClosingBussIndColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingBussInd' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ClosingBussIndColumn) = value
            End Set
        End Property

        Public Property MethodOfNotification() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.MethodOfNotificationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodOfNotification' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.MethodOfNotificationColumn) = value
            End Set
        End Property

        Public Property ResubIndicatorCorr() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ResubIndicatorCorrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResubIndicatorCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ResubIndicatorCorrColumn) = value
            End Set
        End Property

        Public Property ResubWFIDCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.ResubWFIDCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResubWFIDCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.ResubWFIDCorrColumn) = value
            End Set
        End Property

        Public Function IsResubWFIDCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ResubWFIDCorrColumn)
        End Function

        Public Property TaxYear() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.TaxYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxYear' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.TaxYearColumn) = value
            End Set
        End Property

        Public Function IsTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.TaxYearColumn)
        End Function

        Public Property PreparerCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.PreparerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreparerCode' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.PreparerCodeColumn) = value
            End Set
        End Property

        Public Function IsPreparerCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PreparerCodeColumn)
        End Function

        Public Property EmployerCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.EmployerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerCode' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.EmployerCodeColumn) = value
            End Set
        End Property

        Public Function IsEmployerCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.EmployerCodeColumn)
        End Function

        Public Property AccessCode() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.AccessCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccessCode' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.AccessCodeColumn) = value
            End Set
        End Property

        Public Function IsAccessCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.AccessCodeColumn)
        End Function

        Public Property CorrDup() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CorrDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CorrDup' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.CorrDupColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNoCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SocialSecurityNoCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SocialSecurityNoCorrColumn) = value
            End Set
        End Property

        Public Property FirstNameCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.FirstNameCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstNameCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.FirstNameCorrColumn) = value
            End Set
        End Property

        Public Property MiddleNameCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.MiddleNameCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MiddleNameCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.MiddleNameCorrColumn) = value
            End Set
        End Property

        Public Property LastFatherCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.LastFatherCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastFatherCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.LastFatherCorrColumn) = value
            End Set
        End Property

        Public Property LastMotherCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.LastMotherCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMotherCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.LastMotherCorrColumn) = value
            End Set
        End Property

        Public Property Address1Corr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.Address1CorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Corr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.Address1CorrColumn) = value
            End Set
        End Property

        Public Property Address2Corr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.Address2CorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Corr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.Address2CorrColumn) = value
            End Set
        End Property

        Public Property CityCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.CityCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.CityCorrColumn) = value
            End Set
        End Property

        Public Function IsStateCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.StateCorrColumn)
        End Function

        Public Function IsZipCodeCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ZipCodeCorrColumn)
        End Function

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.SocialSecurityNoColumn)
        End Function

        Public Function IsCompleteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.CompleteNameColumn)
        End Function

        Public Function IsDatePenStartNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.DatePenStartColumn)
        End Function

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ControlNumberColumn)
        End Function

        Public Function IsControlNumberCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ControlNumberCorrColumn)
        End Function

        Public Function IsReasonsChangeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ReasonsChangeColumn)
        End Function

        Public Function IsPayYearCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PayYearCorrColumn)
        End Function

        Public Function IsOperationCloseDateCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.OperationCloseDateCorrColumn)
        End Function

        Public Function IsPhoneNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PhoneNumberColumn)
        End Function

        Public Function IsSpecialistNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.SpecialistNumberColumn)
        End Function

        Public Function IsEmployerAccountNumNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.EmployerAccountNumColumn)
        End Function

        Public Function IsChofferAccountNumNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.ChofferAccountNumColumn)
        End Function

        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.FirstNameColumn)
        End Function

        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.MiddleNameColumn)
        End Function

        Public Function IsLastFatherNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.LastFatherColumn)
        End Function

        Public Function IsLastMotherNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.LastMotherColumn)
        End Function

        Public Function IsPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PhysicalAddress1Column)
        End Function

        Public Function IsPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PhysicalAddress2Column)
        End Function

        Public Function IsPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PhysicalCityColumn)
        End Function

        Public Function IsPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PhysicalStateColumn)
        End Function

        Public Function IsPhysicalZipCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2c_rpt.PhysicalZipCodeColumn)
        End Function

        Public Property SaveDuplicateCorr() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateCorrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicateCorr' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateCorrColumn) = value
            End Set
        End Property

        Public Property SaveDuplicateDiff() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateDiffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaveDuplicateDiff' in table 'tblF499R2cW2c_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2c_rpt.SaveDuplicateDiffColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub tblF499R2cW2c_rptRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R2cW2c_rptRowChangeEvent)

    Public Class tblF499R2cW2c_rptRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF499R2cW2c_rptRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF499R2cW2c_rptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF499R2cW2c_rptRow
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

    Partial Public Class tblF499R3Row
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R3 = CType(Me.Table,tblF499R3DataTable)
        End Sub

        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R3.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R3.EntityIDColumn) = value
            End Set
        End Property

        Public Property F499R3OperStartingDate() As String
            Get
                If Me.IsF499R3OperStartingDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblF499R3.F499R3OperStartingDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblF499R3.F499R3OperStartingDateColumn) = value
            End Set
        End Property

        Public Property F499R3Amended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF499R3.F499R3AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R3Amended' in table 'tblF499R3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R3.F499R3AmendedColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub tblF499R3RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R3RowChangeEvent)

    Public Class tblF499R3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF499R3Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF499R3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF499R3Row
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

    Public Delegate Sub tblPayrollSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayrollSettingsRowChangeEvent)

    Public Class tblPayrollSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPayrollSettingsRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblPayrollSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblPayrollSettingsRow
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
    End Class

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

        Public Function IsControlMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlMaxColumn)
        End Function
    End Class

    Public Delegate Sub tblControlNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblControlNumbersRowChangeEvent)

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

    Partial Public Class tblF499R2cW2cGridViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2cW2cGridViewRow)
        Private columnF499R2cW2cID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnSocialSecurityNoCorr As Global.System.Data.DataColumn
        Private columnCompleteName As Global.System.Data.DataColumn
        Private columnControlNumberCorr As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF499R2cW2cGridView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property F499R2cW2cIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2cW2cID
            End Get
        End Property

        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNoCorr
            End Get
        End Property

        Public ReadOnly Property CompleteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleteName
            End Get
        End Property

        Public ReadOnly Property ControlNumberCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumberCorr
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF499R2cW2cGridViewRow
            Get
                Return CType(Me.Rows(index),tblF499R2cW2cGridViewRow)
            End Get
        End Property

        Public Event tblF499R2cW2cGridViewRowChanging As tblF499R2cW2cGridViewRowChangeEventHandler
        Public Event tblF499R2cW2cGridViewRowChanged As tblF499R2cW2cGridViewRowChangeEventHandler
        Public Event tblF499R2cW2cGridViewRowDeleting As tblF499R2cW2cGridViewRowChangeEventHandler
        Public Event tblF499R2cW2cGridViewRowDeleted As tblF499R2cW2cGridViewRowChangeEventHandler

        Public Overloads Sub AddtblF499R2cW2cGridViewRow(ByVal row As tblF499R2cW2cGridViewRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF499R2cW2cGridViewDataTable = CType(MyBase.Clone,tblF499R2cW2cGridViewDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF499R2cW2cGridViewDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnF499R2cW2cID = MyBase.Columns("F499R2cW2cID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnSocialSecurityNoCorr = MyBase.Columns("SocialSecurityNoCorr")
            Me.columnCompleteName = MyBase.Columns("CompleteName")
            Me.columnControlNumberCorr = MyBase.Columns("ControlNumberCorr")
        End Sub

        Private Sub InitClass()
            Me.columnF499R2cW2cID = New Global.System.Data.DataColumn("F499R2cW2cID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2cW2cID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnSocialSecurityNoCorr = New Global.System.Data.DataColumn("SocialSecurityNoCorr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurityNoCorr)
            Me.columnCompleteName = New Global.System.Data.DataColumn("CompleteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleteName)
            Me.columnControlNumberCorr = New Global.System.Data.DataColumn("ControlNumberCorr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumberCorr)
        End Sub

        Public Function NewtblF499R2cW2cGridViewRow() As tblF499R2cW2cGridViewRow
            Return CType(Me.NewRow,tblF499R2cW2cGridViewRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF499R2cW2cGridViewRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF499R2cW2cGridViewRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF499R2cW2cGridViewRowChanged(Me, New tblF499R2cW2cGridViewRowChangeEvent(CType(e.Row,tblF499R2cW2cGridViewRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF499R2cW2cGridViewRowChanging(Me, New tblF499R2cW2cGridViewRowChangeEvent(CType(e.Row,tblF499R2cW2cGridViewRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF499R2cW2cGridViewRowDeleted(Me, New tblF499R2cW2cGridViewRowChangeEvent(CType(e.Row,tblF499R2cW2cGridViewRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF499R2cW2cGridViewRowDeleting(Me, New tblF499R2cW2cGridViewRowChangeEvent(CType(e.Row,tblF499R2cW2cGridViewRow), e.Action))
        End Sub
    End Class

    Partial Public Class tblF499R2cW2cGridViewRow
        Inherits Global.System.Data.DataRow
        Private tabletblF499R2cW2cGridView As tblF499R2cW2cGridViewDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF499R2cW2cGridView = CType(Me.Table,tblF499R2cW2cGridViewDataTable)
        End Sub

        Public Property F499R2cW2cID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2cGridView.F499R2cW2cIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2cW2cID' in table 'tblF499R2cW2cGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2cGridView.F499R2cW2cIDColumn) = value
            End Set
        End Property

        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2cGridView.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF499R2cW2cGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2cGridView.EntityIDColumn) = value
            End Set
        End Property

        Public Property SocialSecurityNoCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2cGridView.SocialSecurityNoCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoCorr' in table 'tblF499R2cW2cGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2cGridView.SocialSecurityNoCorrColumn) = value
            End Set
        End Property

        Public Property CompleteName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2cGridView.CompleteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompleteName' in table 'tblF499R2cW2cGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2cGridView.CompleteNameColumn) = value
            End Set
        End Property

        Public Function IsCompleteNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2cGridView.CompleteNameColumn)
        End Function

        Public Property ControlNumberCorr() As String
            Get
                Try
                    Return CType(Me(Me.tabletblF499R2cW2cGridView.ControlNumberCorrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlNumberCorr' in table 'tblF499R2cW2cGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF499R2cW2cGridView.ControlNumberCorrColumn) = value
            End Set
        End Property

        Public Function IsControlNumberCorrNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2cW2cGridView.ControlNumberCorrColumn)
        End Function
    End Class

    Public Delegate Sub tblF499R2cW2cGridViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R2cW2cGridViewRowChangeEvent)

    Public Class tblF499R2cW2cGridViewRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF499R2cW2cGridViewRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF499R2cW2cGridViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF499R2cW2cGridViewRow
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

    Partial Public Class qryElectronicFiling_W2cDataTable
        Private columnNumberOfRecords As Global.System.Data.DataColumn
        Private columnWagesFlag As Global.System.Data.DataColumn
        Private columnCommissionsFlag As Global.System.Data.DataColumn
        Private columnAllowancesFlag As Global.System.Data.DataColumn
        Private columnTipsFlag As Global.System.Data.DataColumn
        Private columnTaxWithheldFlag As Global.System.Data.DataColumn
        Private columnReimbursedExpensesFlag As Global.System.Data.DataColumn
        Private columnRetirementFundFlag As Global.System.Data.DataColumn
        Private columnContCODAPlansFlag As Global.System.Data.DataColumn
        Private columnSalActNo324Flag As Global.System.Data.DataColumn
        Private columnCostPensionAnnuityFlag As Global.System.Data.DataColumn
        Private columnSocSecWagesFlag As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheldFlag As Global.System.Data.DataColumn
        Private columnMedWagesTipsFlag As Global.System.Data.DataColumn
        Private columnMedTaxWithheldFlag As Global.System.Data.DataColumn
        Private columnSocSecTipsFlag As Global.System.Data.DataColumn
        Private columnUncFlag As Global.System.Data.DataColumn
        Private columnWages As Global.System.Data.DataColumn
        Private columnCommissions As Global.System.Data.DataColumn
        Private columnAllowances As Global.System.Data.DataColumn
        Private columnTips As Global.System.Data.DataColumn
        Private columnTaxWithheld As Global.System.Data.DataColumn
        Private columnReimbursedExpenses As Global.System.Data.DataColumn
        Private columnRetirementFund As Global.System.Data.DataColumn
        Private columnContCODAPlans As Global.System.Data.DataColumn
        Private columnSalActNo324 As Global.System.Data.DataColumn
        Private columnCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnSocSecWages As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheld As Global.System.Data.DataColumn
        Private columnMedWagesTips As Global.System.Data.DataColumn
        Private columnMedTaxWithheld As Global.System.Data.DataColumn
        Private columnSocSecTips As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTips As Global.System.Data.DataColumn
        Private columnUncMedTaxTips As Global.System.Data.DataColumn
        Private columnWagesCorr As Global.System.Data.DataColumn
        Private columnCommissionsCorr As Global.System.Data.DataColumn
        Private columnAllowancesCorr As Global.System.Data.DataColumn
        Private columnTipsCorr As Global.System.Data.DataColumn
        Private columnTaxWithheldCorr As Global.System.Data.DataColumn
        Private columnReimbursedExpensesCorr As Global.System.Data.DataColumn
        Private columnRetirementFundCorr As Global.System.Data.DataColumn
        Private columnContCODAPlansCorr As Global.System.Data.DataColumn
        Private columnSalActNo324Corr As Global.System.Data.DataColumn
        Private columnCostPensionAnnuityCorr As Global.System.Data.DataColumn
        Private columnSocSecWagesCorr As Global.System.Data.DataColumn
        Private columnSocSecTaxWithheldCorr As Global.System.Data.DataColumn
        Private columnMedWagesTipsCorr As Global.System.Data.DataColumn
        Private columnMedTaxWithheldCorr As Global.System.Data.DataColumn
        Private columnSocSecTipsCorr As Global.System.Data.DataColumn
        Private columnUncSocSecTaxTipsCorr As Global.System.Data.DataColumn
        Private columnUncMedTaxTipsCorr As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF499R2W2HIREFlag As Global.System.Data.DataColumn
        Private columnF499R2W2HIRE As Global.System.Data.DataColumn
        Private columnF499R2W2HIRECorr As Global.System.Data.DataColumn
        Private columnB2010 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "qryElectronicFiling_W2c"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property NumberOfRecordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberOfRecords
            End Get
        End Property

        Public ReadOnly Property WagesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesFlag
            End Get
        End Property

        Public ReadOnly Property CommissionsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsFlag
            End Get
        End Property

        Public ReadOnly Property AllowancesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesFlag
            End Get
        End Property

        Public ReadOnly Property TipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsFlag
            End Get
        End Property

        Public ReadOnly Property TaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesFlag
            End Get
        End Property

        Public ReadOnly Property RetirementFundFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundFlag
            End Get
        End Property

        Public ReadOnly Property ContCODAPlansFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansFlag
            End Get
        End Property

        Public ReadOnly Property SalActNo324FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Flag
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityFlag
            End Get
        End Property

        Public ReadOnly Property SocSecWagesFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesFlag
            End Get
        End Property

        Public ReadOnly Property SocSecTaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property MedWagesTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsFlag
            End Get
        End Property

        Public ReadOnly Property MedTaxWithheldFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldFlag
            End Get
        End Property

        Public ReadOnly Property SocSecTipsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsFlag
            End Get
        End Property

        Public ReadOnly Property UncFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncFlag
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

        Public ReadOnly Property TaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheld
            End Get
        End Property

        Public ReadOnly Property ReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpenses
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

        Public ReadOnly Property SalActNo324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324
            End Get
        End Property

        Public ReadOnly Property CostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuity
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

        Public ReadOnly Property WagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWagesCorr
            End Get
        End Property

        Public ReadOnly Property CommissionsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommissionsCorr
            End Get
        End Property

        Public ReadOnly Property AllowancesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowancesCorr
            End Get
        End Property

        Public ReadOnly Property TipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipsCorr
            End Get
        End Property

        Public ReadOnly Property TaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithheldCorr
            End Get
        End Property

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryElectronicFiling_W2cRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryElectronicFiling_W2cRowChanged(Me, New qryElectronicFiling_W2cRowChangeEvent(CType(e.Row,qryElectronicFiling_W2cRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryElectronicFiling_W2cRowChanging(Me, New qryElectronicFiling_W2cRowChangeEvent(CType(e.Row,qryElectronicFiling_W2cRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryElectronicFiling_W2cRowDeleted(Me, New qryElectronicFiling_W2cRowChangeEvent(CType(e.Row,qryElectronicFiling_W2cRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryElectronicFiling_W2cRowDeleting(Me, New qryElectronicFiling_W2cRowChangeEvent(CType(e.Row,qryElectronicFiling_W2cRow), e.Action))
        End Sub
    End Class

    Partial Public Class qryElectronicFiling_W2cRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryElectronicFiling_W2c = CType(Me.Table,qryElectronicFiling_W2cDataTable)
        End Sub
    End Class

    Public Delegate Sub qryElectronicFiling_W2cRowChangeEventHandler(ByVal sender As Object, ByVal e As qryElectronicFiling_W2cRowChangeEvent)

    Public Class qryElectronicFiling_W2cRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryElectronicFiling_W2cRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qryElectronicFiling_W2cRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qryElectronicFiling_W2cRow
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

    Partial Public Class qrySummary_F499R3DataTable
        Inherits Global.System.Data.TypedTableBase(Of qrySummary_F499R3Row)
        Private columnTotalW2 As Global.System.Data.DataColumn
        Private columnTotalWages As Global.System.Data.DataColumn
        Private columnTotalCommissions As Global.System.Data.DataColumn
        Private columnTotalAllowances As Global.System.Data.DataColumn
        Private columnTotalTips As Global.System.Data.DataColumn
        Private columnTotalReimbursedExpenses As Global.System.Data.DataColumn
        Private columnTotalTaxWithheld As Global.System.Data.DataColumn
        Private columnTotalRetirementFund As Global.System.Data.DataColumn
        Private columnTotalContCODAPlans As Global.System.Data.DataColumn
        Private columnTotalSalActNo324 As Global.System.Data.DataColumn
        Private columnTotalCostPensionAnnuity As Global.System.Data.DataColumn
        Private columnTotalSaveDuplicate As Global.System.Data.DataColumn
        Private columnB113 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "qrySummary_F499R3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TotalW2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalW2
            End Get
        End Property

        Public ReadOnly Property TotalWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWages
            End Get
        End Property

        Public ReadOnly Property TotalCommissionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCommissions
            End Get
        End Property

        Public ReadOnly Property TotalAllowancesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAllowances
            End Get
        End Property

        Public ReadOnly Property TotalTipsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTips
            End Get
        End Property

        Public ReadOnly Property TotalReimbursedExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalReimbursedExpenses
            End Get
        End Property

        Public ReadOnly Property TotalTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTaxWithheld
            End Get
        End Property

        Public ReadOnly Property TotalRetirementFundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRetirementFund
            End Get
        End Property

        Public ReadOnly Property TotalContCODAPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalContCODAPlans
            End Get
        End Property

        Public ReadOnly Property TotalSalActNo324Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalActNo324
            End Get
        End Property

        Public ReadOnly Property TotalCostPensionAnnuityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCostPensionAnnuity
            End Get
        End Property

        Public ReadOnly Property TotalSaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSaveDuplicate
            End Get
        End Property

        Public ReadOnly Property B113Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB113
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As qrySummary_F499R3Row
            Get
                Return CType(Me.Rows(index),qrySummary_F499R3Row)
            End Get
        End Property

        Public Event qrySummary_F499R3RowChanging As qrySummary_F499R3RowChangeEventHandler
        Public Event qrySummary_F499R3RowChanged As qrySummary_F499R3RowChangeEventHandler
        Public Event qrySummary_F499R3RowDeleting As qrySummary_F499R3RowChangeEventHandler
        Public Event qrySummary_F499R3RowDeleted As qrySummary_F499R3RowChangeEventHandler

        Public Overloads Sub AddqrySummary_F499R3Row(ByVal row As qrySummary_F499R3Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qrySummary_F499R3DataTable = CType(MyBase.Clone,qrySummary_F499R3DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qrySummary_F499R3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTotalW2 = MyBase.Columns("TotalW2")
            Me.columnTotalWages = MyBase.Columns("TotalWages")
            Me.columnTotalCommissions = MyBase.Columns("TotalCommissions")
            Me.columnTotalAllowances = MyBase.Columns("TotalAllowances")
            Me.columnTotalTips = MyBase.Columns("TotalTips")
            Me.columnTotalReimbursedExpenses = MyBase.Columns("TotalReimbursedExpenses")
            Me.columnTotalTaxWithheld = MyBase.Columns("TotalTaxWithheld")
            Me.columnTotalRetirementFund = MyBase.Columns("TotalRetirementFund")
            Me.columnTotalContCODAPlans = MyBase.Columns("TotalContCODAPlans")
            Me.columnTotalSalActNo324 = MyBase.Columns("TotalSalActNo324")
            Me.columnTotalCostPensionAnnuity = MyBase.Columns("TotalCostPensionAnnuity")
            Me.columnTotalSaveDuplicate = MyBase.Columns("TotalSaveDuplicate")
            Me.columnB113 = MyBase.Columns("B113")
        End Sub

        Private Sub InitClass()
            Me.columnTotalW2 = New Global.System.Data.DataColumn("TotalW2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalW2)
            Me.columnTotalWages = New Global.System.Data.DataColumn("TotalWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalWages)
            Me.columnTotalCommissions = New Global.System.Data.DataColumn("TotalCommissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCommissions)
            Me.columnTotalAllowances = New Global.System.Data.DataColumn("TotalAllowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAllowances)
            Me.columnTotalTips = New Global.System.Data.DataColumn("TotalTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTips)
            Me.columnTotalReimbursedExpenses = New Global.System.Data.DataColumn("TotalReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalReimbursedExpenses)
            Me.columnTotalTaxWithheld = New Global.System.Data.DataColumn("TotalTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTaxWithheld)
            Me.columnTotalRetirementFund = New Global.System.Data.DataColumn("TotalRetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRetirementFund)
            Me.columnTotalContCODAPlans = New Global.System.Data.DataColumn("TotalContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalContCODAPlans)
            Me.columnTotalSalActNo324 = New Global.System.Data.DataColumn("TotalSalActNo324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSalActNo324)
            Me.columnTotalCostPensionAnnuity = New Global.System.Data.DataColumn("TotalCostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCostPensionAnnuity)
            Me.columnTotalSaveDuplicate = New Global.System.Data.DataColumn("TotalSaveDuplicate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSaveDuplicate)
            Me.columnB113 = New Global.System.Data.DataColumn("B113", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB113)
        End Sub

        Public Function NewqrySummary_F499R3Row() As qrySummary_F499R3Row
            Return CType(Me.NewRow,qrySummary_F499R3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qrySummary_F499R3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qrySummary_F499R3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qrySummary_F499R3RowChanged(Me, New qrySummary_F499R3RowChangeEvent(CType(e.Row,qrySummary_F499R3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qrySummary_F499R3RowChanging(Me, New qrySummary_F499R3RowChangeEvent(CType(e.Row,qrySummary_F499R3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qrySummary_F499R3RowDeleted(Me, New qrySummary_F499R3RowChangeEvent(CType(e.Row,qrySummary_F499R3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qrySummary_F499R3RowDeleting(Me, New qrySummary_F499R3RowChangeEvent(CType(e.Row,qrySummary_F499R3Row), e.Action))
        End Sub
    End Class

    Partial Public Class qrySummary_F499R3Row
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySummary_F499R3 = CType(Me.Table,qrySummary_F499R3DataTable)
        End Sub
    End Class

    Public Delegate Sub qrySummary_F499R3RowChangeEventHandler(ByVal sender As Object, ByVal e As qrySummary_F499R3RowChangeEvent)

    Public Class qrySummary_F499R3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qrySummary_F499R3Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As qrySummary_F499R3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As qrySummary_F499R3Row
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

    Partial Public Class tblF499R2W2_NoCorrDataTable
        Private columnEmployeeID As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnCompleteName As Global.System.Data.DataColumn
        Private columnF499R2W2ControlNumber As Global.System.Data.DataColumn
        Private columnF499R2W2ID As Global.System.Data.DataColumn
        Private columnFirstName As Global.System.Data.DataColumn
        Private columnMiddleName As Global.System.Data.DataColumn
        Private columnLastFather As Global.System.Data.DataColumn
        Private columnLastMother As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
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
        Private columnF499R2W2MedTaxWithheld As Global.System.Data.DataColumn
        Private columnOperClosingDate As Global.System.Data.DataColumn
        Private columnTaxYear As Global.System.Data.DataColumn
        Private columnSelected As Global.System.Data.DataColumn
        Private columnF499R2W2HealthCoverage As Global.System.Data.DataColumn
        Private columnF499R2W2Contributions As Global.System.Data.DataColumn
        Private columnF499R2W2SaveDuplicate As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblF499R2W2_NoCorr"
            Me.BeginInit
            Me.InitClass
            ' The adapter's select names seven columns the code hides; they are held under those
            ' names as written. Amounts the select leaves out read 0.
            For Each hidden As String In {"F483U5I4CktDdrOlbma", "F410W0R6ZmbKpnUnyAqhgptuz", "F480X4N4XszGqoIexf", "F458F4L0AgbNqkNaqHxgTzpt", "F402J6M5OhlGujZpsTmdw", "F489A8K3VwvDzeQU241", "F414T4P7KzwPqlZxdjmkyj"}
                MyBase.Columns.Add(hidden, GetType(Decimal))
            Next
            For Each column As Global.System.Data.DataColumn In MyBase.Columns
                If column.DataType Is GetType(Decimal) Then column.DefaultValue = 0D
            Next
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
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

        Public ReadOnly Property F499R2W2ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ControlNumber
            End Get
        End Property

        Public ReadOnly Property F499R2W2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2ID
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

        Public ReadOnly Property F499R2W2MedTaxWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2MedTaxWithheld
            End Get
        End Property

        Public ReadOnly Property OperClosingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperClosingDate
            End Get
        End Property

        Public ReadOnly Property TaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxYear
            End Get
        End Property

        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF499R2W2_NoCorrRow
            Get
                Return CType(Me.Rows(index),tblF499R2W2_NoCorrRow)
            End Get
        End Property

        Public Event tblF499R2W2_NoCorrRowChanging As tblF499R2W2_NoCorrRowChangeEventHandler
        Public Event tblF499R2W2_NoCorrRowChanged As tblF499R2W2_NoCorrRowChangeEventHandler
        Public Event tblF499R2W2_NoCorrRowDeleting As tblF499R2W2_NoCorrRowChangeEventHandler
        Public Event tblF499R2W2_NoCorrRowDeleted As tblF499R2W2_NoCorrRowChangeEventHandler

        Public Overloads Sub AddtblF499R2W2_NoCorrRow(ByVal row As tblF499R2W2_NoCorrRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddtblF499R2W2_NoCorrRow(ByVal SocialSecurityNo As String, ByVal CompleteName As String, ByVal F499R2W2ControlNumber As String, ByVal F499R2W2ID As Integer, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal ZipCode As String, ByVal F499R2W2DatePenStart As String, ByVal F499R2W2CostPensionAnnuity As Decimal, ByVal F499R2W2Wages As Decimal, ByVal F499R2W2Commissions As Decimal, ByVal F499R2W2Allowances As Decimal, ByVal F499R2W2Tips As Decimal, ByVal F499R2W2ReimbursedExpenses As Decimal, ByVal F499R2W2TaxWithheld As Decimal, ByVal F499R2W2RetirementFund As Decimal, ByVal F499R2W2ContCODAPlans As Decimal, ByVal F499R2W2SocSecWages As Decimal, ByVal F499R2W2SocSecTaxWithheld As Decimal, ByVal F499R2W2MedWagesTips As Decimal, ByVal F499R2W2SocSecTips As Decimal, ByVal F499R2W2UncSocSecTaxTips As Decimal, ByVal F499R2W2UncMedTaxTips As Decimal, ByVal F499R2W2SalActNO324 As Decimal, ByVal F499R2W2MedTaxWithheld As Decimal, ByVal OperClosingDate As String, ByVal TaxYear As String, ByVal Selected As String, ByVal F499R2W2HealthCoverage As Decimal, ByVal F499R2W2Contributions As Decimal, ByVal F499R2W2SaveDuplicate As Decimal) As tblF499R2W2_NoCorrRow
            Dim rowtblF499R2W2_NoCorrRow As tblF499R2W2_NoCorrRow = CType(Me.NewRow,tblF499R2W2_NoCorrRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SocialSecurityNo, CompleteName, F499R2W2ControlNumber, F499R2W2ID, FirstName, MiddleName, LastFather, LastMother, Address1, Address2, City, State, ZipCode, F499R2W2DatePenStart, F499R2W2CostPensionAnnuity, F499R2W2Wages, F499R2W2Commissions, F499R2W2Allowances, F499R2W2Tips, F499R2W2ReimbursedExpenses, F499R2W2TaxWithheld, F499R2W2RetirementFund, F499R2W2ContCODAPlans, F499R2W2SocSecWages, F499R2W2SocSecTaxWithheld, F499R2W2MedWagesTips, F499R2W2SocSecTips, F499R2W2UncSocSecTaxTips, F499R2W2UncMedTaxTips, F499R2W2SalActNO324, F499R2W2MedTaxWithheld, OperClosingDate, TaxYear, Selected, F499R2W2HealthCoverage, F499R2W2Contributions, F499R2W2SaveDuplicate}
            rowtblF499R2W2_NoCorrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF499R2W2_NoCorrRow)
            Return rowtblF499R2W2_NoCorrRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF499R2W2_NoCorrDataTable = CType(MyBase.Clone,tblF499R2W2_NoCorrDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF499R2W2_NoCorrDataTable()
        End Function
    End Class

    Partial Public Class tblF499R2W2_NoCorrRow
        Public Function IsOperClosingDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2W2_NoCorr.OperClosingDateColumn)
        End Function

        Public Function IsTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2W2_NoCorr.TaxYearColumn)
        End Function

        Public Function IsSelectedNull() As Boolean
            Return Me.IsNull(Me.tabletblF499R2W2_NoCorr.SelectedColumn)
        End Function
    End Class

    Public Delegate Sub tblF499R2W2_NoCorrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF499R2W2_NoCorrRowChangeEvent)

    Public Class tblF499R2W2_NoCorrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF499R2W2_NoCorrRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblF499R2W2_NoCorrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblF499R2W2_NoCorrRow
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

    Partial Public Class CNtoAssignDTDataTable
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
    End Class

    Partial Public Class CNtoAssignDTRow
        Inherits Global.System.Data.DataRow
        Private tableCNtoAssignDT As CNtoAssignDTDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCNtoAssignDT = CType(Me.Table,CNtoAssignDTDataTable)
        End Sub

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

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tableCNtoAssignDT.ControlNumberColumn)
        End Function
    End Class

    Public Delegate Sub CNtoAssignDTRowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDTRowChangeEvent)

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

    Partial Public Class CNtoAssignDT1DataTable
        Inherits Global.System.Data.TypedTableBase(Of CNtoAssignDT1Row)
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnCNRangeID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CNtoAssignDT1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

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

        Public Default ReadOnly Property Item(ByVal index As Integer) As CNtoAssignDT1Row
            Get
                Return CType(Me.Rows(index),CNtoAssignDT1Row)
            End Get
        End Property

        Public Event CNtoAssignDT1RowChanging As CNtoAssignDT1RowChangeEventHandler
        Public Event CNtoAssignDT1RowChanged As CNtoAssignDT1RowChangeEventHandler
        Public Event CNtoAssignDT1RowDeleting As CNtoAssignDT1RowChangeEventHandler
        Public Event CNtoAssignDT1RowDeleted As CNtoAssignDT1RowChangeEventHandler

        Public Overloads Sub AddCNtoAssignDT1Row(ByVal row As CNtoAssignDT1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CNtoAssignDT1DataTable = CType(MyBase.Clone,CNtoAssignDT1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CNtoAssignDT1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnCNRangeID = MyBase.Columns("CNRangeID")
        End Sub

        Private Sub InitClass()
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnCNRangeID = New Global.System.Data.DataColumn("CNRangeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNRangeID)
        End Sub

        Public Function NewCNtoAssignDT1Row() As CNtoAssignDT1Row
            Return CType(Me.NewRow,CNtoAssignDT1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CNtoAssignDT1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CNtoAssignDT1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CNtoAssignDT1RowChanged(Me, New CNtoAssignDT1RowChangeEvent(CType(e.Row,CNtoAssignDT1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CNtoAssignDT1RowChanging(Me, New CNtoAssignDT1RowChangeEvent(CType(e.Row,CNtoAssignDT1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CNtoAssignDT1RowDeleted(Me, New CNtoAssignDT1RowChangeEvent(CType(e.Row,CNtoAssignDT1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CNtoAssignDT1RowDeleting(Me, New CNtoAssignDT1RowChangeEvent(CType(e.Row,CNtoAssignDT1Row), e.Action))
        End Sub
    End Class

    Partial Public Class CNtoAssignDT1Row
        Inherits Global.System.Data.DataRow
        Private tableCNtoAssignDT1 As CNtoAssignDT1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCNtoAssignDT1 = CType(Me.Table,CNtoAssignDT1DataTable)
        End Sub

        Public Property ControlNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableCNtoAssignDT1.ControlNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlNumber' in table 'CNtoAssignDT1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCNtoAssignDT1.ControlNumberColumn) = value
            End Set
        End Property

        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tableCNtoAssignDT1.ControlNumberColumn)
        End Function
    End Class

    Public Delegate Sub CNtoAssignDT1RowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDT1RowChangeEvent)

    Public Class CNtoAssignDT1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CNtoAssignDT1Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CNtoAssignDT1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CNtoAssignDT1Row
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

    Partial Public Class ContactMethodDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContactMethodRow)
        Private columnValue As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ContactMethod"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ContactMethodRow
            Get
                Return CType(Me.Rows(index),ContactMethodRow)
            End Get
        End Property

        Public Event ContactMethodRowChanging As ContactMethodRowChangeEventHandler
        Public Event ContactMethodRowChanged As ContactMethodRowChangeEventHandler
        Public Event ContactMethodRowDeleting As ContactMethodRowChangeEventHandler
        Public Event ContactMethodRowDeleted As ContactMethodRowChangeEventHandler

        Public Overloads Sub AddContactMethodRow(ByVal row As ContactMethodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContactMethodDataTable = CType(MyBase.Clone,ContactMethodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContactMethodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValue = MyBase.Columns("Value")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub

        Public Function NewContactMethodRow() As ContactMethodRow
            Return CType(Me.NewRow,ContactMethodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactMethodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContactMethodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ContactMethodRowChanged(Me, New ContactMethodRowChangeEvent(CType(e.Row,ContactMethodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ContactMethodRowChanging(Me, New ContactMethodRowChangeEvent(CType(e.Row,ContactMethodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ContactMethodRowDeleted(Me, New ContactMethodRowChangeEvent(CType(e.Row,ContactMethodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ContactMethodRowDeleting(Me, New ContactMethodRowChangeEvent(CType(e.Row,ContactMethodRow), e.Action))
        End Sub
    End Class

    Partial Public Class ContactMethodRow
        Inherits Global.System.Data.DataRow
        Private tableContactMethod As ContactMethodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContactMethod = CType(Me.Table,ContactMethodDataTable)
        End Sub

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tableContactMethod.ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'ContactMethod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactMethod.ValueColumn) = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableContactMethod.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'ContactMethod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContactMethod.DescriptionColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub ContactMethodRowChangeEventHandler(ByVal sender As Object, ByVal e As ContactMethodRowChangeEvent)

    Public Class ContactMethodRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ContactMethodRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ContactMethodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ContactMethodRow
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

    Partial Public Class EmployerCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployerCodeRow)
        Private columnValue As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "EmployerCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployerCodeRow
            Get
                Return CType(Me.Rows(index),EmployerCodeRow)
            End Get
        End Property

        Public Event EmployerCodeRowChanging As EmployerCodeRowChangeEventHandler
        Public Event EmployerCodeRowChanged As EmployerCodeRowChangeEventHandler
        Public Event EmployerCodeRowDeleting As EmployerCodeRowChangeEventHandler
        Public Event EmployerCodeRowDeleted As EmployerCodeRowChangeEventHandler

        Public Overloads Sub AddEmployerCodeRow(ByVal row As EmployerCodeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployerCodeDataTable = CType(MyBase.Clone,EmployerCodeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployerCodeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValue = MyBase.Columns("Value")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub

        Public Function NewEmployerCodeRow() As EmployerCodeRow
            Return CType(Me.NewRow,EmployerCodeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployerCodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployerCodeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmployerCodeRowChanged(Me, New EmployerCodeRowChangeEvent(CType(e.Row,EmployerCodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmployerCodeRowChanging(Me, New EmployerCodeRowChangeEvent(CType(e.Row,EmployerCodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmployerCodeRowDeleted(Me, New EmployerCodeRowChangeEvent(CType(e.Row,EmployerCodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmployerCodeRowDeleting(Me, New EmployerCodeRowChangeEvent(CType(e.Row,EmployerCodeRow), e.Action))
        End Sub
    End Class

    Partial Public Class EmployerCodeRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployerCode = CType(Me.Table,EmployerCodeDataTable)
        End Sub

        Public Property Value() As String
            Get
                Try
                    Return CType(Me(Me.tableEmployerCode.ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'EmployerCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployerCode.ValueColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub EmployerCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployerCodeRowChangeEvent)

    Public Class EmployerCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As EmployerCodeRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EmployerCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EmployerCodeRow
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

    Partial Public Class PreparerCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PreparerCodeRow)
        Private columnValue As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PreparerCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As PreparerCodeRow
            Get
                Return CType(Me.Rows(index),PreparerCodeRow)
            End Get
        End Property

        Public Event PreparerCodeRowChanging As PreparerCodeRowChangeEventHandler
        Public Event PreparerCodeRowChanged As PreparerCodeRowChangeEventHandler
        Public Event PreparerCodeRowDeleting As PreparerCodeRowChangeEventHandler
        Public Event PreparerCodeRowDeleted As PreparerCodeRowChangeEventHandler

        Public Overloads Sub AddPreparerCodeRow(ByVal row As PreparerCodeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PreparerCodeDataTable = CType(MyBase.Clone,PreparerCodeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PreparerCodeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValue = MyBase.Columns("Value")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub

        Public Function NewPreparerCodeRow() As PreparerCodeRow
            Return CType(Me.NewRow,PreparerCodeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PreparerCodeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PreparerCodeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PreparerCodeRowChanged(Me, New PreparerCodeRowChangeEvent(CType(e.Row,PreparerCodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PreparerCodeRowChanging(Me, New PreparerCodeRowChangeEvent(CType(e.Row,PreparerCodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PreparerCodeRowDeleted(Me, New PreparerCodeRowChangeEvent(CType(e.Row,PreparerCodeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PreparerCodeRowDeleting(Me, New PreparerCodeRowChangeEvent(CType(e.Row,PreparerCodeRow), e.Action))
        End Sub
    End Class

    Public Delegate Sub PreparerCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As PreparerCodeRowChangeEvent)

    Public Class PreparerCodeRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PreparerCodeRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PreparerCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PreparerCodeRow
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

        Public Overloads Function AddtblSortSettingsTempRow(ByVal SortSettingID As String, ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As String, ByVal Description As String) As tblSortSettingsTempRow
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
            Me.columnSortSettingID = New Global.System.Data.DataColumn("SortSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortSettingID)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
    End Class

    Public Delegate Sub tblSortSettingsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsTempRowChangeEvent)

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

    Partial Public Class ExportF499R2W2LayoutDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "ExportF499R2W2Layout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class ExportF499R2W2LayoutRow
        Public Function IsDatePenStartNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.DatePenStartColumn)
        End Function

        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.SocialSecurityNoColumn)
        End Function

        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.FirstNameColumn)
        End Function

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

        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.MiddleNameColumn)
        End Function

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

        Public Function IsLastFatherNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.LastFatherColumn)
        End Function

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

        Public Function IsLastMotherNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.LastMotherColumn)
        End Function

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

        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.Address1Column)
        End Function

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

        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.Address2Column)
        End Function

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

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.CityColumn)
        End Function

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

        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.StateColumn)
        End Function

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

        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableExportF499R2W2Layout.ZipCodeColumn)
        End Function

        Public Property F499R2W2HIRE() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableExportF499R2W2Layout.F499R2W2HIREColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F499R2W2HIRE' in table 'ExportF499R2W2Layout' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportF499R2W2Layout.F499R2W2HIREColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub ExportF499R2W2LayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As ExportF499R2W2LayoutRowChangeEvent)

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

End Class
