Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF499R2cW2cDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF499R2cW2cRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContributionsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributionsFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContributionsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContributionsCorr
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF499R2cW2cRow
            Get
                Return CType(Me.Rows(index),tblF499R2cW2cRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblF499R2cW2cRow(ByVal row As tblF499R2cW2cRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblF499R2cW2cRow(ByVal EmployeeID As Integer, ByVal F499R2W2ID As Integer, ByVal EntityID As Integer, ByVal CorrDup As Boolean, ByVal SocialSecurityNoCorr As String, ByVal FirstNameCorr As String, ByVal MiddleNameCorr As String, ByVal LastFatherCorr As String, ByVal LastMotherCorr As String, ByVal Address1Corr As String, ByVal Address2Corr As String, ByVal CityCorr As String, ByVal StateCorr As String, ByVal ZipCodeCorr As String, ByVal SocSecIncorrFlag As Boolean, ByVal SocialSecurityNo As String, ByVal NameIncorrFlag As Boolean, ByVal CompleteName As String, ByVal DatePenStart As String, ByVal ControlNumber As String, ByVal ControlNumberCorr As String, ByVal CostPensionAnnuity As Decimal, ByVal CostPensionAnnuityFlag As Boolean, ByVal CostPensionAnnuityCorr As Decimal, ByVal CostPensionAnnuityDiff As Decimal, ByVal Wages As Decimal, ByVal WagesFlag As Boolean, ByVal WagesCorr As Decimal, ByVal WagesDiff As Decimal, ByVal Commissions As Decimal, ByVal CommissionsFlag As Boolean, ByVal CommissionsCorr As Decimal, ByVal CommissionsDiff As Decimal, ByVal Allowances As Decimal, ByVal AllowancesFlag As Boolean, ByVal AllowancesCorr As Decimal, ByVal AllowancesDiff As Decimal, ByVal Tips As Decimal, ByVal TipsFlag As Boolean, ByVal TipsCorr As Decimal, ByVal TipsDiff As Decimal, ByVal TotalWages As Decimal, ByVal TotalWagesCorr As Decimal, ByVal TotalWagesDiff As Decimal, ByVal ReimbursedExpenses As Decimal, ByVal ReimbursedExpensesFlag As Boolean, ByVal ReimbursedExpensesCorr As Decimal, ByVal ReimbursedExpensesDiff As Decimal, ByVal TaxWithheld As Decimal, ByVal TaxWithheldFlag As Boolean, ByVal TaxWithheldCorr As Decimal, ByVal TaxWithheldDiff As Decimal, ByVal RetirementFund As Decimal, ByVal RetirementFundFlag As Boolean, ByVal RetirementFundCorr As Decimal, ByVal RetirementFundDiff As Decimal, ByVal ContCODAPlans As Decimal, ByVal ContCODAPlansFlag As Boolean, ByVal ContCODAPlansCorr As Decimal, ByVal ContCODAPlansDiff As Decimal, ByVal SalActNo324 As Decimal, ByVal SalActNo324Flag As Boolean, ByVal SalActNo324Corr As Decimal, ByVal SalActNo324Diff As Decimal, ByVal SocSecWages As Decimal, ByVal SocSecWagesFlag As Boolean, ByVal SocSecWagesCorr As Decimal, ByVal SocSecWagesDiff As Decimal, ByVal SocSecTaxWithheld As Decimal, ByVal SocSecTaxWithheldFlag As Boolean, ByVal SocSecTaxWithheldCorr As Decimal, ByVal SocSecTaxWithheldDiff As Decimal, ByVal MedWagesTips As Decimal, ByVal MedWagesTipsFlag As Boolean, ByVal MedWagesTipsCorr As Decimal, ByVal MedWagesTipsDiff As Decimal, ByVal MedTaxWithheld As Decimal, ByVal MedTaxWithheldFlag As Boolean, ByVal MedTaxWithheldCorr As Decimal, ByVal MedTaxWithheldDiff As Decimal, ByVal SocSecTips As Decimal, ByVal SocSecTipsFlag As Boolean, ByVal SocSecTipsCorr As Decimal, ByVal SocSecTipsDiff As Decimal, ByVal UncSocSecTaxTips As Decimal, ByVal UncSocSecTaxTipsFlag As Boolean, ByVal UncSocSecTaxTipsCorr As Decimal, ByVal UncSocSecTaxTipsDiff As Decimal, ByVal UncMedTaxTips As Decimal, ByVal UncMedTaxTipsFlag As Boolean, ByVal UncMedTaxTipsCorr As Decimal, ByVal UncMedTaxTipsDiff As Decimal, ByVal ReasonsChange As String, ByVal PayYearCorr As String, ByVal OperationCloseDateCorr As String, ByVal EFiled As Boolean, ByVal EFiledDate As Date, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal SignatureTitle As String, ByVal SignatureDate As String, ByVal HealthCoverage As Decimal, ByVal HealthCoverageFlag As Boolean, ByVal HealthCoverageCorr As Decimal, ByVal HealthCoverageDiff As Decimal, ByVal Contributions As Decimal, ByVal ContributionsFlag As Boolean, ByVal ContributionsCorr As Decimal, ByVal ContributionsDiff As Decimal, ByVal SaveDuplicate As Decimal, ByVal SaveDuplicateFlag As Boolean, ByVal SaveDuplicateCorr As Decimal, ByVal SaveDuplicateDiff As Decimal) As tblF499R2cW2cRow
            Dim rowtblF499R2cW2cRow As tblF499R2cW2cRow = CType(Me.NewRow,tblF499R2cW2cRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EmployeeID, F499R2W2ID, EntityID, CorrDup, SocialSecurityNoCorr, FirstNameCorr, MiddleNameCorr, LastFatherCorr, LastMotherCorr, Address1Corr, Address2Corr, CityCorr, StateCorr, ZipCodeCorr, SocSecIncorrFlag, SocialSecurityNo, NameIncorrFlag, CompleteName, DatePenStart, ControlNumber, ControlNumberCorr, CostPensionAnnuity, CostPensionAnnuityFlag, CostPensionAnnuityCorr, CostPensionAnnuityDiff, Wages, WagesFlag, WagesCorr, WagesDiff, Commissions, CommissionsFlag, CommissionsCorr, CommissionsDiff, Allowances, AllowancesFlag, AllowancesCorr, AllowancesDiff, Tips, TipsFlag, TipsCorr, TipsDiff, TotalWages, TotalWagesCorr, TotalWagesDiff, ReimbursedExpenses, ReimbursedExpensesFlag, ReimbursedExpensesCorr, ReimbursedExpensesDiff, TaxWithheld, TaxWithheldFlag, TaxWithheldCorr, TaxWithheldDiff, RetirementFund, RetirementFundFlag, RetirementFundCorr, RetirementFundDiff, ContCODAPlans, ContCODAPlansFlag, ContCODAPlansCorr, ContCODAPlansDiff, SalActNo324, SalActNo324Flag, SalActNo324Corr, SalActNo324Diff, SocSecWages, SocSecWagesFlag, SocSecWagesCorr, SocSecWagesDiff, SocSecTaxWithheld, SocSecTaxWithheldFlag, SocSecTaxWithheldCorr, SocSecTaxWithheldDiff, MedWagesTips, MedWagesTipsFlag, MedWagesTipsCorr, MedWagesTipsDiff, MedTaxWithheld, MedTaxWithheldFlag, MedTaxWithheldCorr, MedTaxWithheldDiff, SocSecTips, SocSecTipsFlag, SocSecTipsCorr, SocSecTipsDiff, UncSocSecTaxTips, UncSocSecTaxTipsFlag, UncSocSecTaxTipsCorr, UncSocSecTaxTipsDiff, UncMedTaxTips, UncMedTaxTipsFlag, UncMedTaxTipsCorr, UncMedTaxTipsDiff, ReasonsChange, PayYearCorr, OperationCloseDateCorr, EFiled, EFiledDate, FirstName, MiddleName, LastFather, LastMother, SignatureTitle, SignatureDate, HealthCoverage, HealthCoverageFlag, HealthCoverageCorr, HealthCoverageDiff, Contributions, ContributionsFlag, ContributionsCorr, ContributionsDiff, SaveDuplicate, SaveDuplicateFlag, SaveDuplicateCorr, SaveDuplicateDiff}
            rowtblF499R2cW2cRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblF499R2cW2cRow)
            Return rowtblF499R2cW2cRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByF499R2cW2cID(ByVal F499R2cW2cID As Integer) As tblF499R2cW2cRow
            Return CType(Me.Rows.Find(New Object() {F499R2cW2cID}),tblF499R2cW2cRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF499R2cW2cDataTable = CType(MyBase.Clone,tblF499R2cW2cDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF499R2cW2cDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnF499R2cW2cID = MyBase.Columns("F499R2cW2cID")
            Me.columnEmployeeID = MyBase.Columns("EmployeeID")
            Me.columnF499R2W2ID = MyBase.Columns("F499R2W2ID")
            Me.columnEntityID = MyBase.Columns("EntityID")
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
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnLastFather = MyBase.Columns("LastFather")
            Me.columnLastMother = MyBase.Columns("LastMother")
            Me.columnSignatureTitle = MyBase.Columns("SignatureTitle")
            Me.columnSignatureDate = MyBase.Columns("SignatureDate")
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
