Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R2cW2c_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2cW2c_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContributionsDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributionsDiff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaveDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaveDuplicateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicateFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaveDuplicateCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicateCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaveDuplicateDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaveDuplicateDiff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF499R2cW2c_rptRow
            Get
                Return CType(Me.Rows(index),tblF499R2cW2c_rptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2c_rptRowChanging As tblF499R2cW2c_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2c_rptRowChanged As tblF499R2cW2c_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2c_rptRowDeleting As tblF499R2cW2c_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblF499R2cW2c_rptRowDeleted As tblF499R2cW2c_rptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF499R2cW2c_rptRow(ByVal row As tblF499R2cW2c_rptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF499R2cW2c_rptRow( _
                    ByVal EntityID As Integer,  _
                    ByVal CompanyName As String,  _
                    ByVal BusinessName As String,  _
                    ByVal CompanyIDNumber As String,  _
                    ByVal PostalAddress1 As String,  _
                    ByVal PostalAddress2 As String,  _
                    ByVal PostalCity As String,  _
                    ByVal PostalState As String,  _
                    ByVal PostalZipCode As String,  _
                    ByVal TypeofBusiness As Integer,  _
                    ByVal IndustrialCode As String,  _
                    ByVal ContactPerson As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal PINSocSec As String,  _
                    ByVal TypeOfDepositor As Integer,  _
                    ByVal OperClosingDate As String,  _
                    ByVal ClosingBussInd As Boolean,  _
                    ByVal MethodOfNotification As Integer,  _
                    ByVal ResubIndicatorCorr As Integer,  _
                    ByVal ResubWFIDCorr As String,  _
                    ByVal TaxYear As String,  _
                    ByVal PreparerCode As String,  _
                    ByVal EmployerCode As String,  _
                    ByVal AccessCode As String,  _
                    ByVal CorrDup As Boolean,  _
                    ByVal SocialSecurityNoCorr As String,  _
                    ByVal FirstNameCorr As String,  _
                    ByVal MiddleNameCorr As String,  _
                    ByVal LastFatherCorr As String,  _
                    ByVal LastMotherCorr As String,  _
                    ByVal Address1Corr As String,  _
                    ByVal Address2Corr As String,  _
                    ByVal CityCorr As String,  _
                    ByVal StateCorr As String,  _
                    ByVal ZipCodeCorr As String,  _
                    ByVal SocSecIncorrFlag As Boolean,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal NameIncorrFlag As Boolean,  _
                    ByVal CompleteName As String,  _
                    ByVal DatePenStart As String,  _
                    ByVal ControlNumber As String,  _
                    ByVal ControlNumberCorr As String,  _
                    ByVal CostPensionAnnuity As Decimal,  _
                    ByVal CostPensionAnnuityFlag As Boolean,  _
                    ByVal CostPensionAnnuityCorr As Decimal,  _
                    ByVal CostPensionAnnuityDiff As Decimal,  _
                    ByVal Wages As Decimal,  _
                    ByVal WagesFlag As Boolean,  _
                    ByVal WagesCorr As Decimal,  _
                    ByVal WagesDiff As Decimal,  _
                    ByVal Commissions As Decimal,  _
                    ByVal CommissionsFlag As Boolean,  _
                    ByVal CommissionsCorr As Decimal,  _
                    ByVal CommissionsDiff As Decimal,  _
                    ByVal Allowances As Decimal,  _
                    ByVal AllowancesFlag As Boolean,  _
                    ByVal AllowancesCorr As Decimal,  _
                    ByVal AllowancesDiff As Decimal,  _
                    ByVal Tips As Decimal,  _
                    ByVal TipsFlag As Boolean,  _
                    ByVal TipsCorr As Decimal,  _
                    ByVal TipsDiff As Decimal,  _
                    ByVal TotalWages As Decimal,  _
                    ByVal TotalWagesCorr As Decimal,  _
                    ByVal TotalWagesDiff As Decimal,  _
                    ByVal ReimbursedExpenses As Decimal,  _
                    ByVal ReimbursedExpensesFlag As Boolean,  _
                    ByVal ReimbursedExpensesCorr As Decimal,  _
                    ByVal ReimbursedExpensesDiff As Decimal,  _
                    ByVal TaxWithheld As Decimal,  _
                    ByVal TaxWithheldFlag As Boolean,  _
                    ByVal TaxWithheldCorr As Decimal,  _
                    ByVal TaxWithheldDiff As Decimal,  _
                    ByVal RetirementFund As Decimal,  _
                    ByVal RetirementFundFlag As Boolean,  _
                    ByVal RetirementFundCorr As Decimal,  _
                    ByVal RetirementFundDiff As Decimal,  _
                    ByVal ContCODAPlans As Decimal,  _
                    ByVal ContCODAPlansFlag As Boolean,  _
                    ByVal ContCODAPlansCorr As Decimal,  _
                    ByVal ContCODAPlansDiff As Decimal,  _
                    ByVal SalActNo324 As Decimal,  _
                    ByVal SalActNo324Flag As Boolean,  _
                    ByVal SalActNo324Corr As Decimal,  _
                    ByVal SalActNo324Diff As Decimal,  _
                    ByVal SocSecWages As Decimal,  _
                    ByVal SocSecWagesFlag As Boolean,  _
                    ByVal SocSecWagesCorr As Decimal,  _
                    ByVal SocSecWagesDiff As Decimal,  _
                    ByVal SocSecTaxWithheld As Decimal,  _
                    ByVal SocSecTaxWithheldFlag As Boolean,  _
                    ByVal SocSecTaxWithheldCorr As Decimal,  _
                    ByVal SocSecTaxWithheldDiff As Decimal,  _
                    ByVal MedWagesTips As Decimal,  _
                    ByVal MedWagesTipsFlag As Boolean,  _
                    ByVal MedWagesTipsCorr As Decimal,  _
                    ByVal MedWagesTipsDiff As Decimal,  _
                    ByVal MedTaxWithheld As Decimal,  _
                    ByVal MedTaxWithheldFlag As Boolean,  _
                    ByVal MedTaxWithheldCorr As Decimal,  _
                    ByVal MedTaxWithheldDiff As Decimal,  _
                    ByVal SocSecTips As Decimal,  _
                    ByVal SocSecTipsFlag As Boolean,  _
                    ByVal SocSecTipsCorr As Decimal,  _
                    ByVal SocSecTipsDiff As Decimal,  _
                    ByVal UncSocSecTaxTips As Decimal,  _
                    ByVal UncSocSecTaxTipsFlag As Boolean,  _
                    ByVal UncSocSecTaxTipsCorr As Decimal,  _
                    ByVal UncSocSecTaxTipsDiff As Decimal,  _
                    ByVal UncMedTaxTips As Decimal,  _
                    ByVal UncMedTaxTipsFlag As Boolean,  _
                    ByVal UncMedTaxTipsCorr As Decimal,  _
                    ByVal UncMedTaxTipsDiff As Decimal,  _
                    ByVal ReasonsChange As String,  _
                    ByVal PayYearCorr As String,  _
                    ByVal OperationCloseDateCorr As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EFiledDate As String,  _
                    ByVal EmployeeID As Integer,  _
                    ByVal PhoneNumber As String,  _
                    ByVal SpecialistNumber As String,  _
                    ByVal EmployerAccountNum As String,  _
                    ByVal ChofferAccountNum As String,  _
                    ByVal FirstName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal LastFather As String,  _
                    ByVal LastMother As String,  _
                    ByVal PhysicalAddress1 As String,  _
                    ByVal PhysicalAddress2 As String,  _
                    ByVal PhysicalCity As String,  _
                    ByVal PhysicalState As String,  _
                    ByVal PhysicalZipCode As String,  _
                    ByVal SignatureDate As String,  _
                    ByVal SignatureTitle As String,  _
                    ByVal HealthCoverage As Decimal,  _
                    ByVal HealthCoverageFlag As Boolean,  _
                    ByVal HealthCoverageCorr As Decimal,  _
                    ByVal HealthCoverageDiff As Decimal,  _
                    ByVal Contributions As Decimal,  _
                    ByVal ContributionsFlag As Boolean,  _
                    ByVal ContributionsCorr As Decimal,  _
                    ByVal ContributionsDiff As Decimal,  _
                    ByVal SaveDuplicate As Decimal,  _
                    ByVal SaveDuplicateFlag As Boolean,  _
                    ByVal SaveDuplicateCorr As Decimal,  _
                    ByVal SaveDuplicateDiff As Decimal) As tblF499R2cW2c_rptRow
            Dim rowtblF499R2cW2c_rptRow As tblF499R2cW2c_rptRow = CType(Me.NewRow,tblF499R2cW2c_rptRow)
            Dim columnValuesArray() As Object = New Object() {EntityID, CompanyName, BusinessName, CompanyIDNumber, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, TypeofBusiness, IndustrialCode, ContactPerson, ContactPhone, ContactEmail, PINSocSec, TypeOfDepositor, OperClosingDate, ClosingBussInd, MethodOfNotification, ResubIndicatorCorr, ResubWFIDCorr, TaxYear, PreparerCode, EmployerCode, AccessCode, CorrDup, SocialSecurityNoCorr, FirstNameCorr, MiddleNameCorr, LastFatherCorr, LastMotherCorr, Address1Corr, Address2Corr, CityCorr, StateCorr, ZipCodeCorr, SocSecIncorrFlag, SocialSecurityNo, NameIncorrFlag, CompleteName, DatePenStart, ControlNumber, ControlNumberCorr, CostPensionAnnuity, CostPensionAnnuityFlag, CostPensionAnnuityCorr, CostPensionAnnuityDiff, Wages, WagesFlag, WagesCorr, WagesDiff, Commissions, CommissionsFlag, CommissionsCorr, CommissionsDiff, Allowances, AllowancesFlag, AllowancesCorr, AllowancesDiff, Tips, TipsFlag, TipsCorr, TipsDiff, TotalWages, TotalWagesCorr, TotalWagesDiff, ReimbursedExpenses, ReimbursedExpensesFlag, ReimbursedExpensesCorr, ReimbursedExpensesDiff, TaxWithheld, TaxWithheldFlag, TaxWithheldCorr, TaxWithheldDiff, RetirementFund, RetirementFundFlag, RetirementFundCorr, RetirementFundDiff, ContCODAPlans, ContCODAPlansFlag, ContCODAPlansCorr, ContCODAPlansDiff, SalActNo324, SalActNo324Flag, SalActNo324Corr, SalActNo324Diff, SocSecWages, SocSecWagesFlag, SocSecWagesCorr, SocSecWagesDiff, SocSecTaxWithheld, SocSecTaxWithheldFlag, SocSecTaxWithheldCorr, SocSecTaxWithheldDiff, MedWagesTips, MedWagesTipsFlag, MedWagesTipsCorr, MedWagesTipsDiff, MedTaxWithheld, MedTaxWithheldFlag, MedTaxWithheldCorr, MedTaxWithheldDiff, SocSecTips, SocSecTipsFlag, SocSecTipsCorr, SocSecTipsDiff, UncSocSecTaxTips, UncSocSecTaxTipsFlag, UncSocSecTaxTipsCorr, UncSocSecTaxTipsDiff, UncMedTaxTips, UncMedTaxTipsFlag, UncMedTaxTipsCorr, UncMedTaxTipsDiff, ReasonsChange, PayYearCorr, OperationCloseDateCorr, EFiled, EFiledDate, EmployeeID, PhoneNumber, SpecialistNumber, EmployerAccountNum, ChofferAccountNum, FirstName, MiddleName, LastFather, LastMother, PhysicalAddress1, PhysicalAddress2, PhysicalCity, PhysicalState, PhysicalZipCode, SignatureDate, SignatureTitle, HealthCoverage, HealthCoverageFlag, HealthCoverageCorr, HealthCoverageDiff, Contributions, ContributionsFlag, ContributionsCorr, ContributionsDiff, SaveDuplicate, SaveDuplicateFlag, SaveDuplicateCorr, SaveDuplicateDiff}
            rowtblF499R2cW2c_rptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF499R2cW2c_rptRow)
            Return rowtblF499R2cW2c_rptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF499R2cW2c_rptDataTable = CType(MyBase.Clone,tblF499R2cW2c_rptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF499R2cW2c_rptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnPostalAddress1 = MyBase.Columns("PostalAddress1")
            Me.columnPostalAddress2 = MyBase.Columns("PostalAddress2")
            Me.columnPostalCity = MyBase.Columns("PostalCity")
            Me.columnPostalState = MyBase.Columns("PostalState")
            Me.columnPostalZipCode = MyBase.Columns("PostalZipCode")
            Me.columnTypeofBusiness = MyBase.Columns("TypeofBusiness")
            Me.columnIndustrialCode = MyBase.Columns("IndustrialCode")
            Me.columnContactPerson = MyBase.Columns("ContactPerson")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnPINSocSec = MyBase.Columns("PINSocSec")
            Me.columnTypeOfDepositor = MyBase.Columns("TypeOfDepositor")
            Me.columnOperClosingDate = MyBase.Columns("OperClosingDate")
            Me.columnClosingBussInd = MyBase.Columns("ClosingBussInd")
            Me.columnMethodOfNotification = MyBase.Columns("MethodOfNotification")
            Me.columnResubIndicatorCorr = MyBase.Columns("ResubIndicatorCorr")
            Me.columnResubWFIDCorr = MyBase.Columns("ResubWFIDCorr")
            Me.columnTaxYear = MyBase.Columns("TaxYear")
            Me.columnPreparerCode = MyBase.Columns("PreparerCode")
            Me.columnEmployerCode = MyBase.Columns("EmployerCode")
            Me.columnAccessCode = MyBase.Columns("AccessCode")
            Me.columnCorrDup = MyBase.Columns("CorrDup")
            Me.columnSocialSecurityNoCorr = MyBase.Columns("SocialSecurityNoCorr")
            Me.columnFirstNameCorr = MyBase.Columns("FirstNameCorr")
            Me.columnMiddleNameCorr = MyBase.Columns("MiddleNameCorr")
            Me.columnLastFatherCorr = MyBase.Columns("LastFatherCorr")
            Me.columnLastMotherCorr = MyBase.Columns("LastMotherCorr")
            Me.columnAddress1Corr = MyBase.Columns("Address1Corr")
            Me.columnAddress2Corr = MyBase.Columns("Address2Corr")
            Me.columnCityCorr = MyBase.Columns("CityCorr")
            Me.columnStateCorr = MyBase.Columns("StateCorr")
            Me.columnZipCodeCorr = MyBase.Columns("ZipCodeCorr")
            Me.columnSocSecIncorrFlag = MyBase.Columns("SocSecIncorrFlag")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnNameIncorrFlag = MyBase.Columns("NameIncorrFlag")
            Me.columnCompleteName = MyBase.Columns("CompleteName")
            Me.columnDatePenStart = MyBase.Columns("DatePenStart")
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnControlNumberCorr = MyBase.Columns("ControlNumberCorr")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnCostPensionAnnuityFlag = MyBase.Columns("CostPensionAnnuityFlag")
            Me.columnCostPensionAnnuityCorr = MyBase.Columns("CostPensionAnnuityCorr")
            Me.columnCostPensionAnnuityDiff = MyBase.Columns("CostPensionAnnuityDiff")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnWagesFlag = MyBase.Columns("WagesFlag")
            Me.columnWagesCorr = MyBase.Columns("WagesCorr")
            Me.columnWagesDiff = MyBase.Columns("WagesDiff")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnCommissionsFlag = MyBase.Columns("CommissionsFlag")
            Me.columnCommissionsCorr = MyBase.Columns("CommissionsCorr")
            Me.columnCommissionsDiff = MyBase.Columns("CommissionsDiff")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnAllowancesFlag = MyBase.Columns("AllowancesFlag")
            Me.columnAllowancesCorr = MyBase.Columns("AllowancesCorr")
            Me.columnAllowancesDiff = MyBase.Columns("AllowancesDiff")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnTipsFlag = MyBase.Columns("TipsFlag")
            Me.columnTipsCorr = MyBase.Columns("TipsCorr")
            Me.columnTipsDiff = MyBase.Columns("TipsDiff")
            Me.columnTotalWages = MyBase.Columns("TotalWages")
            Me.columnTotalWagesCorr = MyBase.Columns("TotalWagesCorr")
            Me.columnTotalWagesDiff = MyBase.Columns("TotalWagesDiff")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnReimbursedExpensesFlag = MyBase.Columns("ReimbursedExpensesFlag")
            Me.columnReimbursedExpensesCorr = MyBase.Columns("ReimbursedExpensesCorr")
            Me.columnReimbursedExpensesDiff = MyBase.Columns("ReimbursedExpensesDiff")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnTaxWithheldFlag = MyBase.Columns("TaxWithheldFlag")
            Me.columnTaxWithheldCorr = MyBase.Columns("TaxWithheldCorr")
            Me.columnTaxWithheldDiff = MyBase.Columns("TaxWithheldDiff")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnRetirementFundFlag = MyBase.Columns("RetirementFundFlag")
            Me.columnRetirementFundCorr = MyBase.Columns("RetirementFundCorr")
            Me.columnRetirementFundDiff = MyBase.Columns("RetirementFundDiff")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnContCODAPlansFlag = MyBase.Columns("ContCODAPlansFlag")
            Me.columnContCODAPlansCorr = MyBase.Columns("ContCODAPlansCorr")
            Me.columnContCODAPlansDiff = MyBase.Columns("ContCODAPlansDiff")
            Me.columnSalActNo324 = MyBase.Columns("SalActNo324")
            Me.columnSalActNo324Flag = MyBase.Columns("SalActNo324Flag")
            Me.columnSalActNo324Corr = MyBase.Columns("SalActNo324Corr")
            Me.columnSalActNo324Diff = MyBase.Columns("SalActNo324Diff")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecWagesFlag = MyBase.Columns("SocSecWagesFlag")
            Me.columnSocSecWagesCorr = MyBase.Columns("SocSecWagesCorr")
            Me.columnSocSecWagesDiff = MyBase.Columns("SocSecWagesDiff")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnSocSecTaxWithheldFlag = MyBase.Columns("SocSecTaxWithheldFlag")
            Me.columnSocSecTaxWithheldCorr = MyBase.Columns("SocSecTaxWithheldCorr")
            Me.columnSocSecTaxWithheldDiff = MyBase.Columns("SocSecTaxWithheldDiff")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnMedWagesTipsFlag = MyBase.Columns("MedWagesTipsFlag")
            Me.columnMedWagesTipsCorr = MyBase.Columns("MedWagesTipsCorr")
            Me.columnMedWagesTipsDiff = MyBase.Columns("MedWagesTipsDiff")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnMedTaxWithheldFlag = MyBase.Columns("MedTaxWithheldFlag")
            Me.columnMedTaxWithheldCorr = MyBase.Columns("MedTaxWithheldCorr")
            Me.columnMedTaxWithheldDiff = MyBase.Columns("MedTaxWithheldDiff")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnSocSecTipsFlag = MyBase.Columns("SocSecTipsFlag")
            Me.columnSocSecTipsCorr = MyBase.Columns("SocSecTipsCorr")
            Me.columnSocSecTipsDiff = MyBase.Columns("SocSecTipsDiff")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncSocSecTaxTipsFlag = MyBase.Columns("UncSocSecTaxTipsFlag")
            Me.columnUncSocSecTaxTipsCorr = MyBase.Columns("UncSocSecTaxTipsCorr")
            Me.columnUncSocSecTaxTipsDiff = MyBase.Columns("UncSocSecTaxTipsDiff")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnUncMedTaxTipsFlag = MyBase.Columns("UncMedTaxTipsFlag")
            Me.columnUncMedTaxTipsCorr = MyBase.Columns("UncMedTaxTipsCorr")
            Me.columnUncMedTaxTipsDiff = MyBase.Columns("UncMedTaxTipsDiff")
            Me.columnReasonsChange = MyBase.Columns("ReasonsChange")
            Me.columnPayYearCorr = MyBase.Columns("PayYearCorr")
            Me.columnOperationCloseDateCorr = MyBase.Columns("OperationCloseDateCorr")
            Me.columnEFiled = MyBase.Columns("EFiled")
            Me.columnEFiledDate = MyBase.Columns("EFiledDate")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnPhoneNumber = MyBase.Columns("PhoneNumber")
            Me.columnSpecialistNumber = MyBase.Columns("SpecialistNumber")
            Me.columnEmployerAccountNum = MyBase.Columns("EmployerAccountNum")
            Me.columnChofferAccountNum = MyBase.Columns("ChofferAccountNum")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnPhysicalAddress1 = MyBase.Columns("PhysicalAddress1")
            Me.columnPhysicalAddress2 = MyBase.Columns("PhysicalAddress2")
            Me.columnPhysicalCity = MyBase.Columns("PhysicalCity")
            Me.columnPhysicalState = MyBase.Columns("PhysicalState")
            Me.columnPhysicalZipCode = MyBase.Columns("PhysicalZipCode")
            Me.columnSignatureDate = MyBase.Columns("SignatureDate")
            Me.columnSignatureTitle = MyBase.Columns("SignatureTitle")
            Me.columnHealthCoverage = MyBase.Columns("HealthCoverage")
            Me.columnHealthCoverageFlag = MyBase.Columns("HealthCoverageFlag")
            Me.columnHealthCoverageCorr = MyBase.Columns("HealthCoverageCorr")
            Me.columnHealthCoverageDiff = MyBase.Columns("HealthCoverageDiff")
            Me.columnContributions = MyBase.Columns("Contributions")
            Me.columnContributionsFlag = MyBase.Columns("ContributionsFlag")
            Me.columnContributionsCorr = MyBase.Columns("ContributionsCorr")
            Me.columnContributionsDiff = MyBase.Columns("ContributionsDiff")
            Me.columnSaveDuplicate = MyBase.Columns("SaveDuplicate")
            Me.columnSaveDuplicateFlag = MyBase.Columns("SaveDuplicateFlag")
            Me.columnSaveDuplicateCorr = MyBase.Columns("SaveDuplicateCorr")
            Me.columnSaveDuplicateDiff = MyBase.Columns("SaveDuplicateDiff")
        End Sub
        
    End Class
    
End Class
