''' <summary>
''' Holds the SQL text for the per-entity summary of W-2c correction records. The class keeps no
''' state, and its one method only builds a string; creating the query on a connection is left to
''' the caller. The text contains no check for an existing query, so running it on a database that
''' already holds qryElectronicFiling_W2c would ask to create the same name twice. Each flag column
''' counts the rows with that flag set, and each amount column sums values only from rows whose
''' matching flag is set, so unflagged rows add zero.
''' </summary>
Public Class QueryScripts

    ''' <summary>
    ''' Returns a CREATE PROCEDURE statement in Access/Jet SQL form, using IIF and True. The query
    ''' takes no parameters, so it summarizes every entity in tblF499R2cW2c at once, one row per
    ''' EntityID through the GROUP BY. NumberOfRecords counts every row of an entity, flagged or
    ''' not.
    ''' </summary>
    Public Function qryElectronicFiling_W2c() As String
        ' Worked example: an entity with three rows, WagesFlag True on two with Wages 100 and 50
        ' and WagesCorr 120 and 40, and False on the third with Wages 70, gives NumberOfRecords 3,
        ' WagesFlag 2, Wages 150, WagesCorr 160. UncFlag counts a row once if either Unc flag is
        ' true, while each Unc amount still uses only its own flag. F499R2W2HIRE has a flag count
        ' and an original total but no Corr column; Contributions, SaveDuplicate and
        ' HealthCoverage have only corrected totals. Null amounts on flagged rows are skipped by
        ' Sum.
        Return "CREATE PROCEDURE qryElectronicFiling_W2c " & _
               "AS " & _
               "SELECT " & _
                    "Count(tblF499R2cW2c.F499R2cW2cID) AS NumberOfRecords, " & _
                    "Sum(IIF(tblF499R2cW2c.WagesFlag=True,1,0)) AS WagesFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.CommissionsFlag=True,1,0)) AS CommissionsFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.AllowancesFlag=True,1,0)) AS AllowancesFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.TipsFlag=True,1,0)) AS TipsFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.TaxWithheldFlag=True,1,0)) AS TaxWithheldFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.ReimbursedExpensesFlag=True,1,0)) AS ReimbursedExpensesFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.RetirementFundFlag=True,1,0)) AS RetirementFundFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.ContCODAPlansFlag=True,1,0)) AS ContCODAPlansFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.SalActNo324Flag=True,1,0)) AS SalActNo324Flag, " & _
                    "Sum(IIF(tblF499R2cW2c.CostPensionAnnuityFlag=True,1,0)) AS CostPensionAnnuityFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecWagesFlag=True,1,0)) AS SocSecWagesFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecTaxWithheldFlag=True,1,0)) AS SocSecTaxWithheldFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.MedWagesTipsFlag=True,1,0)) AS MedWagesTipsFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.MedTaxWithheldFlag=True,1,0)) AS MedTaxWithheldFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecTipsFlag=True,1,0)) AS SocSecTipsFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.UncSocSecTaxTipsFlag=True OR tblF499R2cW2c.UncMedTaxTipsFlag=True,1,0)) AS UncFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.F499R2W2HIREFlag=True,1,0)) AS F499R2W2HIREFlag, " & _
                    "Sum(IIF(tblF499R2cW2c.WagesFlag=True,tblF499R2cW2c.Wages,0)) AS Wages, " & _
                    "Sum(IIF(tblF499R2cW2c.CommissionsFlag=True,tblF499R2cW2c.Commissions,0)) AS Commissions, " & _
                    "Sum(IIF(tblF499R2cW2c.AllowancesFlag=True,tblF499R2cW2c.Allowances,0)) AS Allowances, " & _
                    "Sum(IIF(tblF499R2cW2c.TipsFlag=True,tblF499R2cW2c.Tips,0)) AS Tips, " & _
                    "Sum(IIF(tblF499R2cW2c.TaxWithheldFlag=True,tblF499R2cW2c.TaxWithheld,0)) AS TaxWithheld, " & _
                    "Sum(IIF(tblF499R2cW2c.ReimbursedExpensesFlag=True,tblF499R2cW2c.ReimbursedExpenses,0)) AS ReimbursedExpenses, " & _
                    "Sum(IIF(tblF499R2cW2c.RetirementFundFlag=True,tblF499R2cW2c.RetirementFund,0)) AS RetirementFund, " & _
                    "Sum(IIF(tblF499R2cW2c.ContCODAPlansFlag=True,tblF499R2cW2c.ContCODAPlans,0)) AS ContCODAPlans, " & _
                    "Sum(IIF(tblF499R2cW2c.SalActNo324Flag=True,tblF499R2cW2c.SalActNo324,0)) AS SalActNo324, " & _
                    "Sum(IIF(tblF499R2cW2c.CostPensionAnnuityFlag=True,tblF499R2cW2c.CostPensionAnnuity,0)) AS CostPensionAnnuity, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecWagesFlag=True,tblF499R2cW2c.SocSecWages,0)) AS SocSecWages, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecTaxWithheldFlag=True,tblF499R2cW2c.SocSecTaxWithheld,0)) AS SocSecTaxWithheld, " & _
                    "Sum(IIF(tblF499R2cW2c.MedWagesTipsFlag=True,tblF499R2cW2c.MedWagesTips,0)) AS MedWagesTips, " & _
                    "Sum(IIF(tblF499R2cW2c.MedTaxWithheldFlag=True,tblF499R2cW2c.MedTaxWithheld,0)) AS MedTaxWithheld, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecTipsFlag=True,tblF499R2cW2c.SocSecTips,0)) AS SocSecTips, " & _
                    "Sum(IIF(tblF499R2cW2c.UncSocSecTaxTipsFlag=True,tblF499R2cW2c.UncSocSecTaxTips,0)) AS UncSocSecTaxTips, " & _
                    "Sum(IIF(tblF499R2cW2c.UncMedTaxTipsFlag=True,tblF499R2cW2c.UncMedTaxTips,0)) AS UncMedTaxTips, " & _
                    "Sum(IIF(tblF499R2cW2c.F499R2W2HIREFlag=True,tblF499R2cW2c.F499R2W2HIRE,0)) AS F499R2W2HIRE, " & _
                    "Sum(IIF(tblF499R2cW2c.WagesFlag=True,tblF499R2cW2c.WagesCorr,0)) AS WagesCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.CommissionsFlag=True,tblF499R2cW2c.CommissionsCorr,0)) AS CommissionsCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.AllowancesFlag=True,tblF499R2cW2c.AllowancesCorr,0)) AS AllowancesCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.TipsFlag=True,tblF499R2cW2c.TipsCorr,0)) AS TipsCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.TaxWithheldFlag=True,tblF499R2cW2c.TaxWithheldCorr,0)) AS TaxWithheldCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.ReimbursedExpensesFlag=True,tblF499R2cW2c.ReimbursedExpensesCorr,0)) AS ReimbursedExpensesCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.RetirementFundFlag=True,tblF499R2cW2c.RetirementFundCorr,0)) AS RetirementFundCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.ContCODAPlansFlag=True,tblF499R2cW2c.ContCODAPlansCorr,0)) AS ContCODAPlansCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.SalActNo324Flag=True,tblF499R2cW2c.SalActNo324Corr,0)) AS SalActNo324Corr, " & _
                    "Sum(IIF(tblF499R2cW2c.CostPensionAnnuityFlag=True,tblF499R2cW2c.CostPensionAnnuityCorr,0)) AS CostPensionAnnuityCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecWagesFlag=True,tblF499R2cW2c.SocSecWagesCorr,0)) AS SocSecWagesCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecTaxWithheldFlag=True,tblF499R2cW2c.SocSecTaxWithheldCorr,0)) AS SocSecTaxWithheldCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.MedWagesTipsFlag=True,tblF499R2cW2c.MedWagesTipsCorr,0)) AS MedWagesTipsCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.MedTaxWithheldFlag=True,tblF499R2cW2c.MedTaxWithheldCorr,0)) AS MedTaxWithheldCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.SocSecTipsFlag=True,tblF499R2cW2c.SocSecTipsCorr,0)) AS SocSecTipsCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.UncSocSecTaxTipsFlag=True,tblF499R2cW2c.UncSocSecTaxTipsCorr,0)) AS UncSocSecTaxTipsCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.UncMedTaxTipsFlag=True,tblF499R2cW2c.UncMedTaxTipsCorr,0)) AS UncMedTaxTipsCorr, " & _
                    " Sum(IIF(tblF499R2cW2c.ContributionsFlag=True,tblF499R2cW2c.ContributionsCorr,0)) AS ContributionsCorr, " & _
                     "Sum(IIF(tblF499R2cW2c.SaveDuplicateFlag=True,tblF499R2cW2c.SaveDuplicateCorr,0)) AS SaveDuplicateCorr, " & _
                    "Sum(IIF(tblF499R2cW2c.HealthCoverageFlag=True,tblF499R2cW2c.HealthCoverageCorr,0)) AS HealthCoverageCorr, " & _
                    "tblF499R2cW2c.EntityID " & _
               "FROM tblF499R2cW2c " & _
               "GROUP BY " & _
                    "tblF499R2cW2c.EntityID"

    End Function
End Class
