Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters

    Partial Public Class tblF499R2cW2cTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute( _
                          Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal EmployeeID As Global.System.Nullable(Of Integer), ByVal F499R2W2ID As Global.System.Nullable(Of Integer), ByVal EntityID As Global.System.Nullable(Of Integer), ByVal CorrDup As Boolean, ByVal SocialSecurityNoCorr As String, ByVal FirstNameCorr As String, ByVal MiddleNameCorr As String, ByVal LastFatherCorr As String, ByVal LastMotherCorr As String, ByVal Address1Corr As String, ByVal Address2Corr As String, ByVal CityCorr As String, ByVal StateCorr As String, ByVal ZipCodeCorr As String, ByVal SocSecIncorrFlag As Boolean, ByVal SocialSecurityNo As String, ByVal NameIncorrFlag As Boolean, ByVal FirstName As String, ByVal MiddleName As String, ByVal LastFather As String, ByVal LastMother As String, ByVal CompleteName As String, ByVal DatePenStart As String, ByVal ControlNumber As String, ByVal ControlNumberCorr As String, ByVal CostPensionAnnuity As Global.System.Nullable(Of Decimal), ByVal CostPensionAnnuityFlag As Boolean, ByVal CostPensionAnnuityCorr As Global.System.Nullable(Of Decimal), ByVal CostPensionAnnuityDiff As Global.System.Nullable(Of Decimal), ByVal Wages As Global.System.Nullable(Of Decimal), ByVal WagesFlag As Boolean, ByVal WagesCorr As Global.System.Nullable(Of Decimal), ByVal WagesDiff As Global.System.Nullable(Of Decimal), ByVal Commissions As Global.System.Nullable(Of Decimal), ByVal CommissionsFlag As Boolean, ByVal CommissionsCorr As Global.System.Nullable(Of Decimal), ByVal CommissionsDiff As Global.System.Nullable(Of Decimal), ByVal Allowances As Global.System.Nullable(Of Decimal), ByVal AllowancesFlag As Boolean, ByVal AllowancesCorr As Global.System.Nullable(Of Decimal), ByVal AllowancesDiff As Global.System.Nullable(Of Decimal), ByVal Tips As Global.System.Nullable(Of Decimal), ByVal TipsFlag As Boolean, ByVal TipsCorr As Global.System.Nullable(Of Decimal), ByVal TipsDiff As Global.System.Nullable(Of Decimal), ByVal TotalWages As Global.System.Nullable(Of Decimal), ByVal TotalWagesCorr As Global.System.Nullable(Of Decimal), ByVal TotalWagesDiff As Global.System.Nullable(Of Decimal), ByVal ReimbursedExpenses As Global.System.Nullable(Of Decimal), ByVal ReimbursedExpensesFlag As Boolean, ByVal ReimbursedExpensesCorr As Global.System.Nullable(Of Decimal), ByVal ReimbursedExpensesDiff As Global.System.Nullable(Of Decimal), ByVal TaxWithheld As Global.System.Nullable(Of Decimal), ByVal TaxWithheldFlag As Boolean, ByVal TaxWithheldCorr As Global.System.Nullable(Of Decimal), ByVal TaxWithheldDiff As Global.System.Nullable(Of Decimal), ByVal RetirementFund As Global.System.Nullable(Of Decimal), ByVal RetirementFundFlag As Boolean, ByVal RetirementFundCorr As Global.System.Nullable(Of Decimal), ByVal RetirementFundDiff As Global.System.Nullable(Of Decimal), ByVal ContCODAPlans As Global.System.Nullable(Of Decimal), ByVal ContCODAPlansFlag As Boolean, ByVal ContCODAPlansCorr As Global.System.Nullable(Of Decimal), ByVal ContCODAPlansDiff As Global.System.Nullable(Of Decimal), ByVal SalActNo324 As Global.System.Nullable(Of Decimal), ByVal SalActNo324Flag As Boolean, ByVal SalActNo324Corr As Global.System.Nullable(Of Decimal), ByVal SalActNo324Diff As Global.System.Nullable(Of Decimal), ByVal SocSecWages As Global.System.Nullable(Of Decimal), ByVal SocSecWagesFlag As Boolean, ByVal SocSecWagesCorr As Global.System.Nullable(Of Decimal), ByVal SocSecWagesDiff As Global.System.Nullable(Of Decimal), ByVal SocSecTaxWithheld As Global.System.Nullable(Of Decimal), ByVal SocSecTaxWithheldFlag As Boolean, ByVal SocSecTaxWithheldCorr As Global.System.Nullable(Of Decimal), ByVal SocSecTaxWithheldDiff As Global.System.Nullable(Of Decimal), ByVal MedWagesTips As Global.System.Nullable(Of Decimal), ByVal MedWagesTipsFlag As Boolean, ByVal MedWagesTipsCorr As Global.System.Nullable(Of Decimal), ByVal MedWagesTipsDiff As Global.System.Nullable(Of Decimal), ByVal MedTaxWithheld As Global.System.Nullable(Of Decimal), ByVal MedTaxWithheldFlag As Boolean, ByVal MedTaxWithheldCorr As Global.System.Nullable(Of Decimal), ByVal MedTaxWithheldDiff As Global.System.Nullable(Of Decimal), ByVal SocSecTips As Global.System.Nullable(Of Decimal), ByVal SocSecTipsFlag As Boolean, ByVal SocSecTipsCorr As Global.System.Nullable(Of Decimal), ByVal SocSecTipsDiff As Global.System.Nullable(Of Decimal), ByVal UncSocSecTaxTips As Global.System.Nullable(Of Decimal), ByVal UncSocSecTaxTipsFlag As Boolean, ByVal UncSocSecTaxTipsCorr As Global.System.Nullable(Of Decimal), ByVal UncSocSecTaxTipsDiff As Global.System.Nullable(Of Decimal), ByVal UncMedTaxTips As Global.System.Nullable(Of Decimal), ByVal UncMedTaxTipsFlag As Boolean, ByVal UncMedTaxTipsCorr As Global.System.Nullable(Of Decimal), ByVal UncMedTaxTipsDiff As Global.System.Nullable(Of Decimal), ByVal ReasonsChange As String, ByVal PayYearCorr As String, ByVal OperationCloseDateCorr As String, ByVal SignatureTitle As String, ByVal SignatureDate As String, ByVal EFiled As Boolean, ByVal EFiledDate As Global.System.Nullable(Of Date), ByVal HealthCoverage As Global.System.Nullable(Of Decimal), ByVal HealthCoverageFlag As Boolean, ByVal HealthCoverageCorr As Global.System.Nullable(Of Decimal), ByVal HealthCoverageDiff As Global.System.Nullable(Of Decimal), ByVal Contributions As Global.System.Nullable(Of Decimal), ByVal ContributionsFlag As Boolean, ByVal ContributionsCorr As Global.System.Nullable(Of Decimal), ByVal ContributionsDiff As Global.System.Nullable(Of Decimal), ByVal SaveDuplicate As Global.System.Nullable(Of Decimal), ByVal SaveDuplicateFlag As Boolean, ByVal SaveDuplicateCorr As Global.System.Nullable(Of Decimal), ByVal SaveDuplicateDiff As Global.System.Nullable(Of Decimal)) As Integer
            If (EmployeeID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EmployeeID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(F499R2W2ID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EntityID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(EntityID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CorrDup, Boolean)
            If (SocialSecurityNoCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SocialSecurityNoCorr, String)
            End If
            If (FirstNameCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(FirstNameCorr, String)
            End If
            If (MiddleNameCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MiddleNameCorr, String)
            End If
            If (LastFatherCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LastFatherCorr, String)
            End If
            If (LastMotherCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LastMotherCorr, String)
            End If
            If (Address1Corr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Address1Corr, String)
            End If
            If (Address2Corr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Address2Corr, String)
            End If
            If (CityCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CityCorr, String)
            End If
            If (StateCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(StateCorr, String)
            End If
            If (ZipCodeCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ZipCodeCorr, String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(SocSecIncorrFlag, Boolean)
            If (SocialSecurityNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SocialSecurityNo, String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(NameIncorrFlag, Boolean)
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FirstName, String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MiddleName, String)
            End If
            If (LastFather Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(LastFather, String)
            End If
            If (LastMother Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(LastMother, String)
            End If
            If (CompleteName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CompleteName, String)
            End If
            If (DatePenStart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DatePenStart, String)
            End If
            If (ControlNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ControlNumber, String)
            End If
            If (ControlNumberCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ControlNumberCorr, String)
            End If
            If (CostPensionAnnuity.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CostPensionAnnuity.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(CostPensionAnnuityFlag, Boolean)
            If (CostPensionAnnuityCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CostPensionAnnuityCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CostPensionAnnuityDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CostPensionAnnuityDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Wages.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Wages.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(WagesFlag, Boolean)
            If (WagesCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(WagesCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (WagesDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(WagesDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Commissions.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Commissions.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(CommissionsFlag, Boolean)
            If (CommissionsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CommissionsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CommissionsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CommissionsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Allowances.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Allowances.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(AllowancesFlag, Boolean)
            If (AllowancesCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(AllowancesCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (AllowancesDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(AllowancesDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Tips.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Tips.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(TipsFlag, Boolean)
            If (TipsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(TipsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (TipsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(TipsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TotalWages.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(TotalWages.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (TotalWagesCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(TotalWagesCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TotalWagesDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(TotalWagesDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ReimbursedExpenses.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ReimbursedExpenses.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(ReimbursedExpensesFlag, Boolean)
            If (ReimbursedExpensesCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(ReimbursedExpensesCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ReimbursedExpensesDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(ReimbursedExpensesDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TaxWithheld.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TaxWithheld.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(TaxWithheldFlag, Boolean)
            If (TaxWithheldCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TaxWithheldCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TaxWithheldDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TaxWithheldDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (RetirementFund.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(RetirementFund.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(RetirementFundFlag, Boolean)
            If (RetirementFundCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(RetirementFundCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RetirementFundDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RetirementFundDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ContCODAPlans.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ContCODAPlans.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(ContCODAPlansFlag, Boolean)
            If (ContCODAPlansCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ContCODAPlansCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ContCODAPlansDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ContCODAPlansDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (SalActNo324.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(SalActNo324.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(SalActNo324Flag, Boolean)
            If (SalActNo324Corr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(SalActNo324Corr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (SalActNo324Diff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(SalActNo324Diff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (SocSecWages.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(SocSecWages.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(SocSecWagesFlag, Boolean)
            If (SocSecWagesCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(SocSecWagesCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (SocSecWagesDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(SocSecWagesDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (SocSecTaxWithheld.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(SocSecTaxWithheld.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(SocSecTaxWithheldFlag, Boolean)
            If (SocSecTaxWithheldCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(SocSecTaxWithheldCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (SocSecTaxWithheldDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(SocSecTaxWithheldDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (MedWagesTips.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(MedWagesTips.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(MedWagesTipsFlag, Boolean)
            If (MedWagesTipsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(MedWagesTipsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (MedWagesTipsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(MedWagesTipsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (MedTaxWithheld.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(MedTaxWithheld.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(MedTaxWithheldFlag, Boolean)
            If (MedTaxWithheldCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(MedTaxWithheldCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (MedTaxWithheldDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(MedTaxWithheldDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (SocSecTips.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(SocSecTips.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(SocSecTipsFlag, Boolean)
            If (SocSecTipsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(SocSecTipsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (SocSecTipsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(SocSecTipsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (UncSocSecTaxTips.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(UncSocSecTaxTips.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(89).Value = CType(UncSocSecTaxTipsFlag, Boolean)
            If (UncSocSecTaxTipsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(UncSocSecTaxTipsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (UncSocSecTaxTipsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(UncSocSecTaxTipsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (UncMedTaxTips.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(UncMedTaxTips.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(93).Value = CType(UncMedTaxTipsFlag, Boolean)
            If (UncMedTaxTipsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(UncMedTaxTipsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (UncMedTaxTipsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(UncMedTaxTipsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (ReasonsChange Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(ReasonsChange, String)
            End If
            If (PayYearCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(PayYearCorr, String)
            End If
            If (OperationCloseDateCorr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(OperationCloseDateCorr, String)
            End If
            If (SignatureTitle Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(SignatureTitle, String)
            End If
            If (SignatureDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(SignatureDate, String)
            End If
            Me.Adapter.InsertCommand.Parameters(101).Value = CType(EFiled, Boolean)
            If (EFiledDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(EFiledDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (HealthCoverage.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(HealthCoverage.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(HealthCoverageFlag, Boolean)
            If (HealthCoverageCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(HealthCoverageCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (HealthCoverageDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(HealthCoverageDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Contributions.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(Contributions.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(ContributionsFlag, Boolean)
            If (ContributionsCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(ContributionsCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (ContributionsDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(ContributionsDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (SaveDuplicate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(SaveDuplicate.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(SaveDuplicateFlag, Boolean)
            If (SaveDuplicateCorr.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(SaveDuplicateCorr.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (SaveDuplicateDiff.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(SaveDuplicateDiff.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

    End Class

End Namespace
