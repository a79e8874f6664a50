Namespace dsClientDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblF499R2cW2c_rptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblF499R2cW2c_rpt"
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("BusinessName", "BusinessName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("PostalAddress1", "PostalAddress1")
            tableMapping.ColumnMappings.Add("PostalAddress2", "PostalAddress2")
            tableMapping.ColumnMappings.Add("PostalCity", "PostalCity")
            tableMapping.ColumnMappings.Add("PostalState", "PostalState")
            tableMapping.ColumnMappings.Add("PostalZipCode", "PostalZipCode")
            tableMapping.ColumnMappings.Add("TypeofBusiness", "TypeofBusiness")
            tableMapping.ColumnMappings.Add("IndustrialCode", "IndustrialCode")
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("PINSocSec", "PINSocSec")
            tableMapping.ColumnMappings.Add("TypeOfDepositor", "TypeOfDepositor")
            tableMapping.ColumnMappings.Add("OperClosingDate", "OperClosingDate")
            tableMapping.ColumnMappings.Add("ClosingBussInd", "ClosingBussInd")
            tableMapping.ColumnMappings.Add("MethodOfNotification", "MethodOfNotification")
            tableMapping.ColumnMappings.Add("ResubIndicatorCorr", "ResubIndicatorCorr")
            tableMapping.ColumnMappings.Add("ResubWFIDCorr", "ResubWFIDCorr")
            tableMapping.ColumnMappings.Add("TaxYear", "TaxYear")
            tableMapping.ColumnMappings.Add("PreparerCode", "PreparerCode")
            tableMapping.ColumnMappings.Add("EmployerCode", "EmployerCode")
            tableMapping.ColumnMappings.Add("AccessCode", "AccessCode")
            tableMapping.ColumnMappings.Add("CorrDup", "CorrDup")
            tableMapping.ColumnMappings.Add("SocialSecurityNoCorr", "SocialSecurityNoCorr")
            tableMapping.ColumnMappings.Add("FirstNameCorr", "FirstNameCorr")
            tableMapping.ColumnMappings.Add("MiddleNameCorr", "MiddleNameCorr")
            tableMapping.ColumnMappings.Add("LastFatherCorr", "LastFatherCorr")
            tableMapping.ColumnMappings.Add("LastMotherCorr", "LastMotherCorr")
            tableMapping.ColumnMappings.Add("Address1Corr", "Address1Corr")
            tableMapping.ColumnMappings.Add("Address2Corr", "Address2Corr")
            tableMapping.ColumnMappings.Add("CityCorr", "CityCorr")
            tableMapping.ColumnMappings.Add("StateCorr", "StateCorr")
            tableMapping.ColumnMappings.Add("ZipCodeCorr", "ZipCodeCorr")
            tableMapping.ColumnMappings.Add("SocSecIncorrFlag", "SocSecIncorrFlag")
            tableMapping.ColumnMappings.Add("SocialSecurityNo", "SocialSecurityNo")
            tableMapping.ColumnMappings.Add("NameIncorrFlag", "NameIncorrFlag")
            tableMapping.ColumnMappings.Add("CompleteName", "CompleteName")
            tableMapping.ColumnMappings.Add("DatePenStart", "DatePenStart")
            tableMapping.ColumnMappings.Add("ControlNumber", "ControlNumber")
            tableMapping.ColumnMappings.Add("ControlNumberCorr", "ControlNumberCorr")
            tableMapping.ColumnMappings.Add("CostPensionAnnuity", "CostPensionAnnuity")
            tableMapping.ColumnMappings.Add("CostPensionAnnuityFlag", "CostPensionAnnuityFlag")
            tableMapping.ColumnMappings.Add("CostPensionAnnuityCorr", "CostPensionAnnuityCorr")
            tableMapping.ColumnMappings.Add("CostPensionAnnuityDiff", "CostPensionAnnuityDiff")
            tableMapping.ColumnMappings.Add("Wages", "Wages")
            tableMapping.ColumnMappings.Add("WagesFlag", "WagesFlag")
            tableMapping.ColumnMappings.Add("WagesCorr", "WagesCorr")
            tableMapping.ColumnMappings.Add("WagesDiff", "WagesDiff")
            tableMapping.ColumnMappings.Add("Commissions", "Commissions")
            tableMapping.ColumnMappings.Add("CommissionsFlag", "CommissionsFlag")
            tableMapping.ColumnMappings.Add("CommissionsCorr", "CommissionsCorr")
            tableMapping.ColumnMappings.Add("CommissionsDiff", "CommissionsDiff")
            tableMapping.ColumnMappings.Add("Allowances", "Allowances")
            tableMapping.ColumnMappings.Add("AllowancesFlag", "AllowancesFlag")
            tableMapping.ColumnMappings.Add("AllowancesCorr", "AllowancesCorr")
            tableMapping.ColumnMappings.Add("AllowancesDiff", "AllowancesDiff")
            tableMapping.ColumnMappings.Add("Tips", "Tips")
            tableMapping.ColumnMappings.Add("TipsFlag", "TipsFlag")
            tableMapping.ColumnMappings.Add("TipsCorr", "TipsCorr")
            tableMapping.ColumnMappings.Add("TipsDiff", "TipsDiff")
            tableMapping.ColumnMappings.Add("TotalWages", "TotalWages")
            tableMapping.ColumnMappings.Add("TotalWagesCorr", "TotalWagesCorr")
            tableMapping.ColumnMappings.Add("TotalWagesDiff", "TotalWagesDiff")
            tableMapping.ColumnMappings.Add("ReimbursedExpenses", "ReimbursedExpenses")
            tableMapping.ColumnMappings.Add("ReimbursedExpensesFlag", "ReimbursedExpensesFlag")
            tableMapping.ColumnMappings.Add("ReimbursedExpensesCorr", "ReimbursedExpensesCorr")
            tableMapping.ColumnMappings.Add("ReimbursedExpensesDiff", "ReimbursedExpensesDiff")
            tableMapping.ColumnMappings.Add("TaxWithheld", "TaxWithheld")
            tableMapping.ColumnMappings.Add("TaxWithheldFlag", "TaxWithheldFlag")
            tableMapping.ColumnMappings.Add("TaxWithheldCorr", "TaxWithheldCorr")
            tableMapping.ColumnMappings.Add("TaxWithheldDiff", "TaxWithheldDiff")
            tableMapping.ColumnMappings.Add("RetirementFund", "RetirementFund")
            tableMapping.ColumnMappings.Add("RetirementFundFlag", "RetirementFundFlag")
            tableMapping.ColumnMappings.Add("RetirementFundCorr", "RetirementFundCorr")
            tableMapping.ColumnMappings.Add("RetirementFundDiff", "RetirementFundDiff")
            tableMapping.ColumnMappings.Add("ContCODAPlans", "ContCODAPlans")
            tableMapping.ColumnMappings.Add("ContCODAPlansFlag", "ContCODAPlansFlag")
            tableMapping.ColumnMappings.Add("ContCODAPlansCorr", "ContCODAPlansCorr")
            tableMapping.ColumnMappings.Add("ContCODAPlansDiff", "ContCODAPlansDiff")
            tableMapping.ColumnMappings.Add("SalActNo324", "SalActNo324")
            tableMapping.ColumnMappings.Add("SalActNo324Flag", "SalActNo324Flag")
            tableMapping.ColumnMappings.Add("SalActNo324Corr", "SalActNo324Corr")
            tableMapping.ColumnMappings.Add("SalActNo324Diff", "SalActNo324Diff")
            tableMapping.ColumnMappings.Add("SocSecWages", "SocSecWages")
            tableMapping.ColumnMappings.Add("SocSecWagesFlag", "SocSecWagesFlag")
            tableMapping.ColumnMappings.Add("SocSecWagesCorr", "SocSecWagesCorr")
            tableMapping.ColumnMappings.Add("SocSecWagesDiff", "SocSecWagesDiff")
            tableMapping.ColumnMappings.Add("SocSecTaxWithheld", "SocSecTaxWithheld")
            tableMapping.ColumnMappings.Add("SocSecTaxWithheldFlag", "SocSecTaxWithheldFlag")
            tableMapping.ColumnMappings.Add("SocSecTaxWithheldCorr", "SocSecTaxWithheldCorr")
            tableMapping.ColumnMappings.Add("SocSecTaxWithheldDiff", "SocSecTaxWithheldDiff")
            tableMapping.ColumnMappings.Add("MedWagesTips", "MedWagesTips")
            tableMapping.ColumnMappings.Add("MedWagesTipsFlag", "MedWagesTipsFlag")
            tableMapping.ColumnMappings.Add("MedWagesTipsCorr", "MedWagesTipsCorr")
            tableMapping.ColumnMappings.Add("MedWagesTipsDiff", "MedWagesTipsDiff")
            tableMapping.ColumnMappings.Add("MedTaxWithheld", "MedTaxWithheld")
            tableMapping.ColumnMappings.Add("MedTaxWithheldFlag", "MedTaxWithheldFlag")
            tableMapping.ColumnMappings.Add("MedTaxWithheldCorr", "MedTaxWithheldCorr")
            tableMapping.ColumnMappings.Add("MedTaxWithheldDiff", "MedTaxWithheldDiff")
            tableMapping.ColumnMappings.Add("SocSecTips", "SocSecTips")
            tableMapping.ColumnMappings.Add("SocSecTipsFlag", "SocSecTipsFlag")
            tableMapping.ColumnMappings.Add("SocSecTipsCorr", "SocSecTipsCorr")
            tableMapping.ColumnMappings.Add("SocSecTipsDiff", "SocSecTipsDiff")
            tableMapping.ColumnMappings.Add("UncSocSecTaxTips", "UncSocSecTaxTips")
            tableMapping.ColumnMappings.Add("UncSocSecTaxTipsFlag", "UncSocSecTaxTipsFlag")
            tableMapping.ColumnMappings.Add("UncSocSecTaxTipsCorr", "UncSocSecTaxTipsCorr")
            tableMapping.ColumnMappings.Add("UncSocSecTaxTipsDiff", "UncSocSecTaxTipsDiff")
            tableMapping.ColumnMappings.Add("UncMedTaxTips", "UncMedTaxTips")
            tableMapping.ColumnMappings.Add("UncMedTaxTipsFlag", "UncMedTaxTipsFlag")
            tableMapping.ColumnMappings.Add("UncMedTaxTipsCorr", "UncMedTaxTipsCorr")
            tableMapping.ColumnMappings.Add("UncMedTaxTipsDiff", "UncMedTaxTipsDiff")
            tableMapping.ColumnMappings.Add("ReasonsChange", "ReasonsChange")
            tableMapping.ColumnMappings.Add("PayYearCorr", "PayYearCorr")
            tableMapping.ColumnMappings.Add("OperationCloseDateCorr", "OperationCloseDateCorr")
            tableMapping.ColumnMappings.Add("EFiled", "EFiled")
            tableMapping.ColumnMappings.Add("EFiledDate", "EFiledDate")
            tableMapping.ColumnMappings.Add("EmployeeID", "EmployeeID")
            tableMapping.ColumnMappings.Add("PhoneNumber", "PhoneNumber")
            tableMapping.ColumnMappings.Add("SpecialistNumber", "SpecialistNumber")
            tableMapping.ColumnMappings.Add("EmployerAccountNum", "EmployerAccountNum")
            tableMapping.ColumnMappings.Add("ChofferAccountNum", "ChofferAccountNum")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("LastFather", "LastFather")
            tableMapping.ColumnMappings.Add("LastMother", "LastMother")
            tableMapping.ColumnMappings.Add("PhysicalAddress1", "PhysicalAddress1")
            tableMapping.ColumnMappings.Add("PhysicalAddress2", "PhysicalAddress2")
            tableMapping.ColumnMappings.Add("PhysicalCity", "PhysicalCity")
            tableMapping.ColumnMappings.Add("PhysicalState", "PhysicalState")
            tableMapping.ColumnMappings.Add("PhysicalZipCode", "PhysicalZipCode")
            tableMapping.ColumnMappings.Add("SignatureDate", "SignatureDate")
            tableMapping.ColumnMappings.Add("SignatureTitle", "SignatureTitle")
            tableMapping.ColumnMappings.Add("HealthCoverage", "HealthCoverage")
            tableMapping.ColumnMappings.Add("HealthCoverageFlag", "HealthCoverageFlag")
            tableMapping.ColumnMappings.Add("HealthCoverageCorr", "HealthCoverageCorr")
            tableMapping.ColumnMappings.Add("HealthCoverageDiff", "HealthCoverageDiff")
            tableMapping.ColumnMappings.Add("Contributions", "Contributions")
            tableMapping.ColumnMappings.Add("ContributionsFlag", "ContributionsFlag")
            tableMapping.ColumnMappings.Add("ContributionsCorr", "ContributionsCorr")
            tableMapping.ColumnMappings.Add("ContributionsDiff", "ContributionsDiff")
            tableMapping.ColumnMappings.Add("SaveDuplicate", "SaveDuplicate")
            tableMapping.ColumnMappings.Add("SaveDuplicateFlag", "SaveDuplicateFlag")
            tableMapping.ColumnMappings.Add("SaveDuplicateCorr", "SaveDuplicateCorr")
            tableMapping.ColumnMappings.Add("SaveDuplicateDiff", "SaveDuplicateDiff")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tblBasicInfo.EntityID, tblBasicInfo.CompanyName, tblBasicInfo.BusinessName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.PostalAddress1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.PostalAddress2, tblBasicInfo.PostalCity, tblBasicInfo.PostalState, tblBasicInfo.PostalZipCode, tblBasicInfo.TypeofBusiness, tblBasicInfo.IndustrialCode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblBasicInfo.ContactEmail, tblBasicInfo.PINSocSec, tblBasicInfo.TypeOfDepositor, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.OperClosingDate, tblBasicInfo.ClosingBussInd, tblBasicInfo.MethodOfNotification, tblBasicInfo.ResubIndicatorCorr, tblBasicInfo.ResubWFIDCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.TaxYear, tblBasicInfo.PreparerCode, tblBasicInfo.EmployerCode, tblBasicInfo.AccessCode, tblF499R2cW2c.CorrDup, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocialSecurityNoCorr, tblF499R2cW2c.FirstNameCorr, tblF499R2cW2c.MiddleNameCorr, tblF499R2cW2c.LastFatherCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.LastMotherCorr, tblF499R2cW2c.Address1Corr, tblF499R2cW2c.Address2Corr, tblF499R2cW2c.CityCorr, tblF499R2cW2c.StateCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ZipCodeCorr, tblF499R2cW2c.SocSecIncorrFlag, tblF499R2cW2c.SocialSecurityNo, tblF499R2cW2c.NameIncorrFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.CompleteName, tblF499R2cW2c.DatePenStart, tblF499R2cW2c.ControlNumber, tblF499R2cW2c.ControlNumberCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.CostPensionAnnuity, tblF499R2cW2c.CostPensionAnnuityFlag, tblF499R2cW2c.CostPensionAnnuityCorr, tblF499R2cW2c.CostPensionAnnuityDiff, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.Wages, tblF499R2cW2c.WagesFlag, tblF499R2cW2c.WagesCorr, tblF499R2cW2c.WagesDiff, tblF499R2cW2c.Commissions, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.CommissionsFlag, tblF499R2cW2c.CommissionsCorr, tblF499R2cW2c.CommissionsDiff, tblF499R2cW2c.Allowances, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.AllowancesFlag, tblF499R2cW2c.AllowancesCorr, tblF499R2cW2c.AllowancesDiff, tblF499R2cW2c.Tips, tblF499R2cW2c.TipsFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.TipsCorr, tblF499R2cW2c.TipsDiff, tblF499R2cW2c.TotalWages, tblF499R2cW2c.TotalWagesCorr, tblF499R2cW2c.TotalWagesDiff, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ReimbursedExpenses, tblF499R2cW2c.ReimbursedExpensesFlag, tblF499R2cW2c.ReimbursedExpensesCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ReimbursedExpensesDiff, tblF499R2cW2c.TaxWithheld, tblF499R2cW2c.TaxWithheldFlag, tblF499R2cW2c.TaxWithheldCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.TaxWithheldDiff, tblF499R2cW2c.RetirementFund, tblF499R2cW2c.RetirementFundFlag, tblF499R2cW2c.RetirementFundCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.RetirementFundDiff, tblF499R2cW2c.ContCODAPlans, tblF499R2cW2c.ContCODAPlansFlag, tblF499R2cW2c.ContCODAPlansCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ContCODAPlansDiff, tblF499R2cW2c.SalActNo324, tblF499R2cW2c.SalActNo324Flag, tblF499R2cW2c.SalActNo324Corr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SalActNo324Diff, tblF499R2cW2c.SocSecWages, tblF499R2cW2c.SocSecWagesFlag, tblF499R2cW2c.SocSecWagesCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocSecWagesDiff, tblF499R2cW2c.SocSecTaxWithheld, tblF499R2cW2c.SocSecTaxWithheldFlag, tblF499R2cW2c.SocSecTaxWithheldCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocSecTaxWithheldDiff, tblF499R2cW2c.MedWagesTips, tblF499R2cW2c.MedWagesTipsFlag, tblF499R2cW2c.MedWagesTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.MedWagesTipsDiff, tblF499R2cW2c.MedTaxWithheld, tblF499R2cW2c.MedTaxWithheldFlag, tblF499R2cW2c.MedTaxWithheldCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.MedTaxWithheldDiff, tblF499R2cW2c.SocSecTips, tblF499R2cW2c.SocSecTipsFlag, tblF499R2cW2c.SocSecTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocSecTipsDiff, tblF499R2cW2c.UncSocSecTaxTips, tblF499R2cW2c.UncSocSecTaxTipsFlag, tblF499R2cW2c.UncSocSecTaxTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.UncSocSecTaxTipsDiff, tblF499R2cW2c.UncMedTaxTips, tblF499R2cW2c.UncMedTaxTipsFlag, tblF499R2cW2c.UncMedTaxTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.UncMedTaxTipsDiff, tblF499R2cW2c.ReasonsChange, tblF499R2cW2c.PayYearCorr, tblF499R2cW2c.OperationCloseDateCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.EFiled, tblF499R2cW2c.EFiledDate, tblF499R2cW2c.EmployeeID, tblBasicInfo.PhoneNumber, tblBasicInfo.SpecialistNumber, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.EmployerAccountNum, tblBasicInfo.ChofferAccountNum, tblF499R2cW2c.FirstName, tblF499R2cW2c.MiddleName, tblF499R2cW2c.LastFather, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.LastMother, tblBasicInfo.PhysicalAddress1, tblBasicInfo.PhysicalAddress2, tblBasicInfo.PhysicalCity, tblBasicInfo.PhysicalState, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.PhysicalZipCode, tblF499R2cW2c.SignatureDate, tblF499R2cW2c.SignatureTitle, tblF499R2cW2c.HealthCoverage, tblF499R2cW2c.HealthCoverageFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.HealthCoverageCorr, tblF499R2cW2c.HealthCoverageDiff, tblF499R2cW2c.Contributions, tblF499R2cW2c.ContributionsFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ContributionsCorr, tblF499R2cW2c.ContributionsDiff, tblF499R2cW2c.SaveDuplicate, tblF499R2cW2c.SaveDuplicateFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SaveDuplicateCorr, tblF499R2cW2c.SaveDuplicateDiff" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (tblBasicInfo INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c ON tblBasicInfo.EntityID = tblF499R2cW2c.EntityID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblBasicInfo.EntityID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        tblBasicInfo.EntityID, tblBasicInfo.CompanyName, tblBasicInfo.BusinessName, tblBasicInfo.CompanyIDNumber, tblBasicInfo.PostalAddress1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.PostalAddress2, tblBasicInfo.PostalCity, tblBasicInfo.PostalState, tblBasicInfo.PostalZipCode, tblBasicInfo.TypeofBusiness, tblBasicInfo.IndustrialCode, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.ContactPerson, tblBasicInfo.ContactPhone, tblBasicInfo.ContactEmail, tblBasicInfo.PINSocSec, tblBasicInfo.TypeOfDepositor, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.OperClosingDate, tblBasicInfo.ClosingBussInd, tblBasicInfo.MethodOfNotification, tblBasicInfo.ResubIndicatorCorr, tblBasicInfo.ResubWFIDCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.TaxYear, tblBasicInfo.PreparerCode, tblBasicInfo.EmployerCode, tblBasicInfo.AccessCode, tblF499R2cW2c.CorrDup, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocialSecurityNoCorr, tblF499R2cW2c.FirstNameCorr, tblF499R2cW2c.MiddleNameCorr, tblF499R2cW2c.LastFatherCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.LastMotherCorr, tblF499R2cW2c.Address1Corr, tblF499R2cW2c.Address2Corr, tblF499R2cW2c.CityCorr, tblF499R2cW2c.StateCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ZipCodeCorr, tblF499R2cW2c.SocSecIncorrFlag, tblF499R2cW2c.SocialSecurityNo, tblF499R2cW2c.NameIncorrFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.CompleteName, tblF499R2cW2c.DatePenStart, tblF499R2cW2c.ControlNumber, tblF499R2cW2c.ControlNumberCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.CostPensionAnnuity, tblF499R2cW2c.CostPensionAnnuityFlag, tblF499R2cW2c.CostPensionAnnuityCorr, tblF499R2cW2c.CostPensionAnnuityDiff, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.Wages, tblF499R2cW2c.WagesFlag, tblF499R2cW2c.WagesCorr, tblF499R2cW2c.WagesDiff, tblF499R2cW2c.Commissions, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.CommissionsFlag, tblF499R2cW2c.CommissionsCorr, tblF499R2cW2c.CommissionsDiff, tblF499R2cW2c.Allowances, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.AllowancesFlag, tblF499R2cW2c.AllowancesCorr, tblF499R2cW2c.AllowancesDiff, tblF499R2cW2c.Tips, tblF499R2cW2c.TipsFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.TipsCorr, tblF499R2cW2c.TipsDiff, tblF499R2cW2c.TotalWages, tblF499R2cW2c.TotalWagesCorr, tblF499R2cW2c.TotalWagesDiff, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ReimbursedExpenses, tblF499R2cW2c.ReimbursedExpensesFlag, tblF499R2cW2c.ReimbursedExpensesCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ReimbursedExpensesDiff, tblF499R2cW2c.TaxWithheld, tblF499R2cW2c.TaxWithheldFlag, tblF499R2cW2c.TaxWithheldCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.TaxWithheldDiff, tblF499R2cW2c.RetirementFund, tblF499R2cW2c.RetirementFundFlag, tblF499R2cW2c.RetirementFundCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.RetirementFundDiff, tblF499R2cW2c.ContCODAPlans, tblF499R2cW2c.ContCODAPlansFlag, tblF499R2cW2c.ContCODAPlansCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ContCODAPlansDiff, tblF499R2cW2c.SalActNo324, tblF499R2cW2c.SalActNo324Flag, tblF499R2cW2c.SalActNo324Corr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SalActNo324Diff, tblF499R2cW2c.SocSecWages, tblF499R2cW2c.SocSecWagesFlag, tblF499R2cW2c.SocSecWagesCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocSecWagesDiff, tblF499R2cW2c.SocSecTaxWithheld, tblF499R2cW2c.SocSecTaxWithheldFlag, tblF499R2cW2c.SocSecTaxWithheldCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocSecTaxWithheldDiff, tblF499R2cW2c.MedWagesTips, tblF499R2cW2c.MedWagesTipsFlag, tblF499R2cW2c.MedWagesTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.MedWagesTipsDiff, tblF499R2cW2c.MedTaxWithheld, tblF499R2cW2c.MedTaxWithheldFlag, tblF499R2cW2c.MedTaxWithheldCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.MedTaxWithheldDiff, tblF499R2cW2c.SocSecTips, tblF499R2cW2c.SocSecTipsFlag, tblF499R2cW2c.SocSecTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SocSecTipsDiff, tblF499R2cW2c.UncSocSecTaxTips, tblF499R2cW2c.UncSocSecTaxTipsFlag, tblF499R2cW2c.UncSocSecTaxTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.UncSocSecTaxTipsDiff, tblF499R2cW2c.UncMedTaxTips, tblF499R2cW2c.UncMedTaxTipsFlag, tblF499R2cW2c.UncMedTaxTipsCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.UncMedTaxTipsDiff, tblF499R2cW2c.ReasonsChange, tblF499R2cW2c.PayYearCorr, tblF499R2cW2c.OperationCloseDateCorr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.EFiled, tblF499R2cW2c.EFiledDate, tblF499R2cW2c.EmployeeID, tblBasicInfo.PhoneNumber, tblBasicInfo.SpecialistNumber, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.EmployerAccountNum, tblBasicInfo.ChofferAccountNum, tblF499R2cW2c.FirstName, tblF499R2cW2c.MiddleName, tblF499R2cW2c.LastFather, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.LastMother, tblBasicInfo.PhysicalAddress1, tblBasicInfo.PhysicalAddress2, tblBasicInfo.PhysicalCity, tblBasicInfo.PhysicalState, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblBasicInfo.PhysicalZipCode, tblF499R2cW2c.SignatureDate, tblF499R2cW2c.SignatureTitle, tblF499R2cW2c.HealthCoverage, tblF499R2cW2c.HealthCoverageFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.HealthCoverageCorr, tblF499R2cW2c.HealthCoverageDiff, tblF499R2cW2c.Contributions, tblF499R2cW2c.ContributionsFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.ContributionsCorr, tblF499R2cW2c.ContributionsDiff, tblF499R2cW2c.SaveDuplicate, tblF499R2cW2c.SaveDuplicateFlag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c.SaveDuplicateCorr, tblF499R2cW2c.SaveDuplicateDiff" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM            (tblBasicInfo INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         tblF499R2cW2c ON tblBasicInfo.EntityID = tblF499R2cW2c.EntityID)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE        (tblF499R2cW2c.F499R2cW2cID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2cW2cID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "F499R2cW2cID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClientData.tblF499R2cW2c_rptDataTable, ByVal EntityID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (EntityID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFormID(ByVal dataTable As dsClientData.tblF499R2cW2c_rptDataTable, ByVal F499R2cW2cID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(F499R2cW2cID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
