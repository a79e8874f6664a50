Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF499R2cW2cTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal EmployeeID As Global.System.Nullable(Of Integer),  _
                    ByVal F499R2W2ID As Global.System.Nullable(Of Integer),  _
                    ByVal EntityID As Global.System.Nullable(Of Integer),  _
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
                    ByVal FirstName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal LastFather As String,  _
                    ByVal LastMother As String,  _
                    ByVal CompleteName As String,  _
                    ByVal DatePenStart As String,  _
                    ByVal ControlNumber As String,  _
                    ByVal ControlNumberCorr As String,  _
                    ByVal CostPensionAnnuity As Global.System.Nullable(Of Decimal),  _
                    ByVal CostPensionAnnuityFlag As Boolean,  _
                    ByVal CostPensionAnnuityCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal CostPensionAnnuityDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal Wages As Global.System.Nullable(Of Decimal),  _
                    ByVal WagesFlag As Boolean,  _
                    ByVal WagesCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal WagesDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal Commissions As Global.System.Nullable(Of Decimal),  _
                    ByVal CommissionsFlag As Boolean,  _
                    ByVal CommissionsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal CommissionsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal Allowances As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowancesFlag As Boolean,  _
                    ByVal AllowancesCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowancesDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal Tips As Global.System.Nullable(Of Decimal),  _
                    ByVal TipsFlag As Boolean,  _
                    ByVal TipsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal TipsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalWages As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalWagesCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal TotalWagesDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal ReimbursedExpenses As Global.System.Nullable(Of Decimal),  _
                    ByVal ReimbursedExpensesFlag As Boolean,  _
                    ByVal ReimbursedExpensesCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal ReimbursedExpensesDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWithheldFlag As Boolean,  _
                    ByVal TaxWithheldCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxWithheldDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal RetirementFund As Global.System.Nullable(Of Decimal),  _
                    ByVal RetirementFundFlag As Boolean,  _
                    ByVal RetirementFundCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal RetirementFundDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal ContCODAPlans As Global.System.Nullable(Of Decimal),  _
                    ByVal ContCODAPlansFlag As Boolean,  _
                    ByVal ContCODAPlansCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal ContCODAPlansDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal SalActNo324 As Global.System.Nullable(Of Decimal),  _
                    ByVal SalActNo324Flag As Boolean,  _
                    ByVal SalActNo324Corr As Global.System.Nullable(Of Decimal),  _
                    ByVal SalActNo324Diff As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecWages As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecWagesFlag As Boolean,  _
                    ByVal SocSecWagesCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecWagesDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTaxWithheldFlag As Boolean,  _
                    ByVal SocSecTaxWithheldCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTaxWithheldDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal MedWagesTips As Global.System.Nullable(Of Decimal),  _
                    ByVal MedWagesTipsFlag As Boolean,  _
                    ByVal MedWagesTipsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal MedWagesTipsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal MedTaxWithheld As Global.System.Nullable(Of Decimal),  _
                    ByVal MedTaxWithheldFlag As Boolean,  _
                    ByVal MedTaxWithheldCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal MedTaxWithheldDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTips As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTipsFlag As Boolean,  _
                    ByVal SocSecTipsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal SocSecTipsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal UncSocSecTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal UncSocSecTaxTipsFlag As Boolean,  _
                    ByVal UncSocSecTaxTipsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal UncSocSecTaxTipsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal UncMedTaxTips As Global.System.Nullable(Of Decimal),  _
                    ByVal UncMedTaxTipsFlag As Boolean,  _
                    ByVal UncMedTaxTipsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal UncMedTaxTipsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal ReasonsChange As String,  _
                    ByVal PayYearCorr As String,  _
                    ByVal OperationCloseDateCorr As String,  _
                    ByVal SignatureTitle As String,  _
                    ByVal SignatureDate As String,  _
                    ByVal EFiled As Boolean,  _
                    ByVal EFiledDate As Global.System.Nullable(Of Date),  _
                    ByVal HealthCoverage As Global.System.Nullable(Of Decimal),  _
                    ByVal HealthCoverageFlag As Boolean,  _
                    ByVal HealthCoverageCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal HealthCoverageDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal Contributions As Global.System.Nullable(Of Decimal),  _
                    ByVal ContributionsFlag As Boolean,  _
                    ByVal ContributionsCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal ContributionsDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal SaveDuplicate As Global.System.Nullable(Of Decimal),  _
                    ByVal SaveDuplicateFlag As Boolean,  _
                    ByVal SaveDuplicateCorr As Global.System.Nullable(Of Decimal),  _
                    ByVal SaveDuplicateDiff As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_F499R2cW2cID As Integer) As Integer
            If (EmployeeID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EmployeeID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (F499R2W2ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(F499R2W2ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EntityID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EntityID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CorrDup,Boolean)
            If (SocialSecurityNoCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SocialSecurityNoCorr,String)
            End If
            If (FirstNameCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(FirstNameCorr,String)
            End If
            If (MiddleNameCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MiddleNameCorr,String)
            End If
            If (LastFatherCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LastFatherCorr,String)
            End If
            If (LastMotherCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LastMotherCorr,String)
            End If
            If (Address1Corr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Address1Corr,String)
            End If
            If (Address2Corr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Address2Corr,String)
            End If
            If (CityCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CityCorr,String)
            End If
            If (StateCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(StateCorr,String)
            End If
            If (ZipCodeCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ZipCodeCorr,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SocSecIncorrFlag,Boolean)
            If (SocialSecurityNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SocialSecurityNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(NameIncorrFlag,Boolean)
            If (FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FirstName,String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MiddleName,String)
            End If
            If (LastFather Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(LastFather,String)
            End If
            If (LastMother Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(LastMother,String)
            End If
            If (CompleteName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CompleteName,String)
            End If
            If (DatePenStart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DatePenStart,String)
            End If
            If (ControlNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ControlNumber,String)
            End If
            If (ControlNumberCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ControlNumberCorr,String)
            End If
            If (CostPensionAnnuity.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CostPensionAnnuity.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CostPensionAnnuityFlag,Boolean)
            If (CostPensionAnnuityCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CostPensionAnnuityCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (CostPensionAnnuityDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CostPensionAnnuityDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Wages.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Wages.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(WagesFlag,Boolean)
            If (WagesCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(WagesCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (WagesDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(WagesDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Commissions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Commissions.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CommissionsFlag,Boolean)
            If (CommissionsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CommissionsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (CommissionsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CommissionsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Allowances.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Allowances.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(AllowancesFlag,Boolean)
            If (AllowancesCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(AllowancesCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (AllowancesDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(AllowancesDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Tips.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Tips.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TipsFlag,Boolean)
            If (TipsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(TipsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (TipsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(TipsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TotalWages.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TotalWages.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (TotalWagesCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TotalWagesCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TotalWagesDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(TotalWagesDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (ReimbursedExpenses.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ReimbursedExpenses.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ReimbursedExpensesFlag,Boolean)
            If (ReimbursedExpensesCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(ReimbursedExpensesCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (ReimbursedExpensesDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(ReimbursedExpensesDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TaxWithheld.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TaxWithheld.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(TaxWithheldFlag,Boolean)
            If (TaxWithheldCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(TaxWithheldCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TaxWithheldDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(TaxWithheldDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (RetirementFund.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(RetirementFund.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(RetirementFundFlag,Boolean)
            If (RetirementFundCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RetirementFundCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RetirementFundDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RetirementFundDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (ContCODAPlans.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ContCODAPlans.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ContCODAPlansFlag,Boolean)
            If (ContCODAPlansCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ContCODAPlansCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (ContCODAPlansDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ContCODAPlansDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (SalActNo324.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(SalActNo324.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(SalActNo324Flag,Boolean)
            If (SalActNo324Corr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(SalActNo324Corr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (SalActNo324Diff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(SalActNo324Diff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (SocSecWages.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(SocSecWages.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(SocSecWagesFlag,Boolean)
            If (SocSecWagesCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(SocSecWagesCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (SocSecWagesDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(SocSecWagesDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (SocSecTaxWithheld.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(SocSecTaxWithheld.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(SocSecTaxWithheldFlag,Boolean)
            If (SocSecTaxWithheldCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(SocSecTaxWithheldCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (SocSecTaxWithheldDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(SocSecTaxWithheldDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (MedWagesTips.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(MedWagesTips.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(MedWagesTipsFlag,Boolean)
            If (MedWagesTipsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(MedWagesTipsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (MedWagesTipsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(MedWagesTipsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (MedTaxWithheld.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(MedTaxWithheld.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(MedTaxWithheldFlag,Boolean)
            If (MedTaxWithheldCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(MedTaxWithheldCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (MedTaxWithheldDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(MedTaxWithheldDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (SocSecTips.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(SocSecTips.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(SocSecTipsFlag,Boolean)
            If (SocSecTipsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(SocSecTipsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (SocSecTipsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(SocSecTipsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (UncSocSecTaxTips.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(UncSocSecTaxTips.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(UncSocSecTaxTipsFlag,Boolean)
            If (UncSocSecTaxTipsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(UncSocSecTaxTipsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (UncSocSecTaxTipsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(UncSocSecTaxTipsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (UncMedTaxTips.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(UncMedTaxTips.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(UncMedTaxTipsFlag,Boolean)
            If (UncMedTaxTipsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(UncMedTaxTipsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (UncMedTaxTipsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(UncMedTaxTipsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (ReasonsChange Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(ReasonsChange,String)
            End If
            If (PayYearCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(PayYearCorr,String)
            End If
            If (OperationCloseDateCorr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(OperationCloseDateCorr,String)
            End If
            If (SignatureTitle Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(SignatureTitle,String)
            End If
            If (SignatureDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(SignatureDate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(EFiled,Boolean)
            If (EFiledDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(EFiledDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (HealthCoverage.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(HealthCoverage.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(HealthCoverageFlag,Boolean)
            If (HealthCoverageCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(HealthCoverageCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (HealthCoverageDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(HealthCoverageDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Contributions.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Contributions.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(ContributionsFlag,Boolean)
            If (ContributionsCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(ContributionsCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (ContributionsDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(ContributionsDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (SaveDuplicate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(SaveDuplicate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(SaveDuplicateFlag,Boolean)
            If (SaveDuplicateCorr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(SaveDuplicateCorr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (SaveDuplicateDiff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(SaveDuplicateDiff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_F499R2cW2cID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
