' Works on the current correction row of the W-2c form: it fills in the derived difference and
' total fields, checks the correction fields, saves the table and decides whether the form may
' close. ComputeForm writes the Diff, Corr and total columns straight into the bound row. SaveData
' runs ValidateData first; only when no errors were counted does it clear EFiled on a changed row
' and push the table through the table adapter. btnSave_Click and CloseForm both reach the
' database through SaveData and raise OnSaveData only when it returns True. All of these share the
' binding source's current row, the CEGerror provider, MyHostType and the language switch read by
' GetTextLanguage.
Imports GarmeVel.modUtilities

Partial Public Class frmF499R2C_rev0911
  Inherits UserControl

  ''' <summary>
  ''' Each amount with a Flag column follows the same rule. When the flag is set, Diff is Corr minus
  ''' the original. When it is clear, both Diff and Corr are forced to zero, so an unflagged field
  ''' never keeps a stale correction.
  ''' </summary>
  Private Sub ComputeForm()

    '----------------------------------------------------------------
    'This subrutine computes the rest of the fields existing on the
    'form.  Specifically:
    ' - Difference between the original and corrections of numbers
    ' - In IEL, Total Wages,annuity
    '----------------------------------------------------------------
    Dim TotWagesCorr As Decimal
    Dim drF499R2cW2c As DsClientData.tblF499R2cW2cRow
    ' Ending the edit first moves what the user typed in the bound boxes into the row, so the
    ' arithmetic below uses the current screen values rather than the last committed ones.
    Me.tblF499R2cW2cBindingSource.EndEdit()

    ' The casts expect Current to be a DataRowView of the typed table; with no current item,
    ' reading Row from Nothing throws.
    drF499R2cW2c = CType(CType(Me.tblF499R2cW2cBindingSource.Current, DataRowView).Row, DsClientData.tblF499R2cW2cRow)

      'Calculating the rest of the fields:
      If drF499R2cW2c.CostPensionAnnuityFlag Then
      ' For example, with CostPensionAnnuity 1000 and CostPensionAnnuityCorr 1200, Diff becomes
      ' 200; a correction below the original gives a negative difference.
      drF499R2cW2c.CostPensionAnnuityDiff = drF499R2cW2c.CostPensionAnnuityCorr - drF499R2cW2c.CostPensionAnnuity
    Else
      drF499R2cW2c.CostPensionAnnuityDiff = 0
      drF499R2cW2c.CostPensionAnnuityCorr = 0
    End If

    If drF499R2cW2c.HealthCoverageFlag Then
      drF499R2cW2c.HealthCoverageDiff = drF499R2cW2c.HealthCoverageCorr - drF499R2cW2c.HealthCoverage
    Else
      drF499R2cW2c.HealthCoverageDiff = 0
      drF499R2cW2c.HealthCoverageCorr = 0
    End If

    If drF499R2cW2c.ContributionsFlag Then
      drF499R2cW2c.ContributionsDiff = drF499R2cW2c.ContributionsCorr - drF499R2cW2c.Contributions
    Else
      drF499R2cW2c.ContributionsDiff = 0
      drF499R2cW2c.ContributionsCorr = 0
    End If

    'Total wages and tips
    TotWagesCorr = 0.0

    ' Every wage component adds its corrected amount to TotWagesCorr when flagged and its original
    ' amount when not. The corrected total therefore mixes both kinds of value, component by
    ' component.
    If drF499R2cW2c.WagesFlag Then
      drF499R2cW2c.WagesDiff = drF499R2cW2c.WagesCorr - drF499R2cW2c.Wages
      TotWagesCorr += drF499R2cW2c.WagesCorr
    Else
      drF499R2cW2c.WagesDiff = 0.0
      drF499R2cW2c.WagesCorr = 0.0
      TotWagesCorr += drF499R2cW2c.Wages
    End If

    If drF499R2cW2c.CommissionsFlag Then
      drF499R2cW2c.CommissionsDiff = drF499R2cW2c.CommissionsCorr - drF499R2cW2c.Commissions
      TotWagesCorr += drF499R2cW2c.CommissionsCorr
    Else
      drF499R2cW2c.CommissionsDiff = 0.0
      drF499R2cW2c.CommissionsCorr = 0.0
      TotWagesCorr += drF499R2cW2c.Commissions
    End If

    If drF499R2cW2c.AllowancesFlag Then
      drF499R2cW2c.AllowancesDiff = drF499R2cW2c.AllowancesCorr - drF499R2cW2c.Allowances
      TotWagesCorr += drF499R2cW2c.AllowancesCorr
    Else
      drF499R2cW2c.AllowancesDiff = 0.0
      drF499R2cW2c.AllowancesCorr = 0.0
      TotWagesCorr += drF499R2cW2c.Allowances
    End If

    If drF499R2cW2c.TipsFlag Then
      drF499R2cW2c.TipsDiff = drF499R2cW2c.TipsCorr - drF499R2cW2c.Tips
      TotWagesCorr += drF499R2cW2c.TipsCorr
    Else
      drF499R2cW2c.TipsDiff = 0
      drF499R2cW2c.TipsCorr = 0
      TotWagesCorr += drF499R2cW2c.Tips
    End If

    ' TotalWages always sums the four original components, whatever the flags. Example: Wages
    ' 28000 flagged with Corr 30000, Commissions 2000, Allowances 0 and Tips 500 give TotalWages
    ' 30500, TotalWagesCorr 32500 and TotalWagesDiff 2000.
    drF499R2cW2c.TotalWages = drF499R2cW2c.Wages + drF499R2cW2c.Allowances + _
                              drF499R2cW2c.Tips + drF499R2cW2c.Commissions
    drF499R2cW2c.TotalWagesCorr = TotWagesCorr

    ' With no component flagged, TotalWagesCorr already equals TotalWages, so writing zero gives
    ' the same result as the subtraction.
    If drF499R2cW2c.WagesFlag Or drF499R2cW2c.CommissionsFlag Or _
       drF499R2cW2c.AllowancesFlag Or drF499R2cW2c.TipsFlag Then
      drF499R2cW2c.TotalWagesDiff = drF499R2cW2c.TotalWagesCorr - drF499R2cW2c.TotalWages
    Else
      drF499R2cW2c.TotalWagesDiff = 0.0
    End If

    ' The remaining amounts use the same flag rule but are not part of the wage total.
    If drF499R2cW2c.ReimbursedExpensesFlag Then
      drF499R2cW2c.ReimbursedExpensesDiff = drF499R2cW2c.ReimbursedExpensesCorr - drF499R2cW2c.ReimbursedExpenses
    Else
      drF499R2cW2c.ReimbursedExpensesDiff = 0.0
      drF499R2cW2c.ReimbursedExpensesCorr = 0.0
    End If

      If drF499R2cW2c.TaxWithheldFlag Then
      drF499R2cW2c.TaxWithheldDiff = drF499R2cW2c.TaxWithheldCorr - drF499R2cW2c.TaxWithheld
    Else
      drF499R2cW2c.TaxWithheldDiff = 0.0
      drF499R2cW2c.TaxWithheldCorr = 0.0
    End If

    If drF499R2cW2c.RetirementFundFlag Then
      drF499R2cW2c.RetirementFundDiff = _
        drF499R2cW2c.RetirementFundCorr - drF499R2cW2c.RetirementFund
    Else
      drF499R2cW2c.RetirementFundDiff = 0.0
      drF499R2cW2c.RetirementFundCorr = 0.0
    End If

      If drF499R2cW2c.ContCODAPlansFlag Then
      drF499R2cW2c.ContCODAPlansDiff = drF499R2cW2c.ContCODAPlansCorr - drF499R2cW2c.ContCODAPlans
    Else
      drF499R2cW2c.ContCODAPlansDiff = 0.0
      drF499R2cW2c.ContCODAPlansCorr = 0.0
    End If

      If drF499R2cW2c.SalActNo324Flag Then
      drF499R2cW2c.SalActNo324Diff = drF499R2cW2c.SalActNo324Corr - drF499R2cW2c.SalActNo324
    Else
      drF499R2cW2c.SalActNo324Diff = 0.0
      drF499R2cW2c.SalActNo324Corr = 0.0
    End If

    If drF499R2cW2c.SocSecWagesFlag Then
      drF499R2cW2c.SocSecWagesDiff = drF499R2cW2c.SocSecWagesCorr - drF499R2cW2c.SocSecWages
    Else
      drF499R2cW2c.SocSecWagesDiff = 0.0
      drF499R2cW2c.SocSecWagesCorr = 0.0
    End If

      If drF499R2cW2c.SaveDuplicateFlag Then
      drF499R2cW2c.SaveDuplicateDiff = drF499R2cW2c.SaveDuplicateCorr - drF499R2cW2c.SaveDuplicate
    Else
      drF499R2cW2c.SaveDuplicateDiff = 0.0
      drF499R2cW2c.SaveDuplicateCorr = 0.0
    End If

      If drF499R2cW2c.SocSecTaxWithheldFlag Then
      drF499R2cW2c.SocSecTaxWithheldDiff = drF499R2cW2c.SocSecTaxWithheldCorr - drF499R2cW2c.SocSecTaxWithheld
    Else
      drF499R2cW2c.SocSecTaxWithheldDiff = 0.0
      drF499R2cW2c.SocSecTaxWithheldCorr = 0.0
    End If

      If drF499R2cW2c.MedWagesTipsFlag Then
      drF499R2cW2c.MedWagesTipsDiff = drF499R2cW2c.MedWagesTipsCorr - drF499R2cW2c.MedWagesTips
    Else
      drF499R2cW2c.MedWagesTipsDiff = 0.0
      drF499R2cW2c.MedWagesTipsCorr = 0.0
    End If

      If drF499R2cW2c.MedTaxWithheldFlag Then
      drF499R2cW2c.MedTaxWithheldDiff = drF499R2cW2c.MedTaxWithheldCorr - drF499R2cW2c.MedTaxWithheld
    Else
      drF499R2cW2c.MedTaxWithheldDiff = 0.0
      drF499R2cW2c.MedTaxWithheldCorr = 0.0
    End If

      If drF499R2cW2c.SocSecTipsFlag Then
      drF499R2cW2c.SocSecTipsDiff = drF499R2cW2c.SocSecTipsCorr - drF499R2cW2c.SocSecTips
    Else
      drF499R2cW2c.SocSecTipsDiff = 0.0
      drF499R2cW2c.SocSecTipsCorr = 0.0
    End If

    If drF499R2cW2c.UncSocSecTaxTipsFlag Then
      drF499R2cW2c.UncSocSecTaxTipsDiff = _
        drF499R2cW2c.UncSocSecTaxTipsCorr - drF499R2cW2c.UncSocSecTaxTips
    Else
      drF499R2cW2c.UncSocSecTaxTipsDiff = 0.0
      drF499R2cW2c.UncSocSecTaxTipsCorr = 0.0
    End If

    If drF499R2cW2c.UncMedTaxTipsFlag Then
      drF499R2cW2c.UncMedTaxTipsDiff = drF499R2cW2c.UncMedTaxTipsCorr - drF499R2cW2c.UncMedTaxTips
    Else
      drF499R2cW2c.UncMedTaxTipsDiff = 0.0
      drF499R2cW2c.UncMedTaxTipsCorr = 0.0
    End If

    ' Mono's binding does not repaint the boxes when the row is set directly: read the new values.
    For Each b As Binding In Me.tblF499R2cW2cBindingSource.CurrencyManager.Bindings : b.ReadValue() : Next

  End Sub

  ''' <summary>
  ''' Returns True only when validation passes and the table adapter update completes. A thrown
  ''' exception goes to MyErrorHandler and then falls through to the final Return False.
  ''' </summary>
  Private Function SaveData() As Boolean
    '----------------------------------------------------------------
    'This function validates the data by calling ValidateData
    'before updating the data into the database.  It returns true
    'if the data was updated succesfully.  
    '----------------------------------------------------------------

    Dim drF499R2cW2c As DsClientData.tblF499R2cW2cRow

    If ValidateData() Then

      'Copy the information from the bindings to the database
      Try

        ' The changed-row test runs before EndEdit, so it sees the row as the binding left it. Any
        ' change marks the row as not e-filed before it is written.
        If Utilities.DataRowChanged(CType(tblF499R2cW2cBindingSource.Current, DataRowView).Row) Then

          drF499R2cW2c = CType(CType(Me.tblF499R2cW2cBindingSource.Current, DataRowView).Row, DsClientData.tblF499R2cW2cRow)

          'Meaning data has been editted
          drF499R2cW2c.EFiled = False
        End If

        ' Update receives the whole tblF499R2cW2c table, so any pending change in any of its rows
        ' is sent along with the current one.
        Me.tblF499R2cW2cBindingSource.EndEdit()
        Me.tblF499R2cW2cTableAdapter.Update(Me.DsClientData.tblF499R2cW2c)

        Return True
      Catch Ex As Exception
        MyErrorHandler(Ex)
      End Try

    Else
      ' The message points the user to the error-provider icons that ValidateData set.
      MsgBox(GetTextLanguage( _
        "Please review all exclamation points", "Revise los signos de exclamación"), , My.Settings.MsgBoxTitle)
      Return False
    End If

    Return False

  End Function

  ''' <summary>
  ''' Each block builds one message in strError, adds one to intErrors for each failed rule and then
  ''' calls SetError on a single control. Because an empty string clears that control's icon, every
  ''' run replaces the previous results. For amount fields, the Corr box is used when its flag
  ''' checkbox is checked and the original box otherwise. Two checks report through a message box
  ''' instead of an icon.
  ''' </summary>
  Private Function ValidateData() As Boolean

    '----------------------------------------------------------------
    'This function after before being called verifies that the data
    'is good.  It returns true if all the data has the correct
    'information, false if not.  It also sets any errors found on
    'the error provider.
    '----------------------------------------------------------------

    Dim intErrors As Integer = 0

    Dim decCostAnn As Decimal

    Dim drF499R2cW2c As dsClientData.tblF499R2cW2cRow

    'Get the current row (it should exist!)
    drF499R2cW2c = DirectCast(CType(tblF499R2cW2cBindingSource.Current, DataRowView).Row, dsClientData.tblF499R2cW2cRow)

    'Data setting
    Dim drPayrollSettings As dsClientData.tblPayrollSettingsRow
    ' The payroll limits come from the first row of tblPayrollSettings; with no row in that table
    ' this line throws.
    drPayrollSettings = DirectCast(DsClientData.tblPayrollSettings.Rows(0), dsClientData.tblPayrollSettingsRow)

    'Validations for the ssn:
    Dim strError As String
    strError = ""

    'Employee Social Security Number Correct
    If String.IsNullOrEmpty(SocialSecurityNoCorrMaskedTextBox.Text) Then
      intErrors += 1
      strError = GetTextLanguage("Employee's SocialSecurity Number Missing.", "Debe incluir el número de seguro social.")
    ElseIf Trim(SocialSecurityNoCorrMaskedTextBox.Text).Length <> 9 Then
      intErrors += 1
      strError = GetTextLanguage("Employee's SocialSecurity Number must be 9 digits.", "El número de seguro social debe tener 9 dígitos.")
    ElseIf Me.SocSecIncorrFlagCheckBox.Checked Then
      If SocialSecurityNoMaskedTextBox.Text = SocialSecurityNoCorrMaskedTextBox.Text Then
        strError = GetTextLanguage("If you selected that the Social Security is incorrect, the correct social security can not be the same as the original.", "El seguro social de la corrección y el original no pueden ser iguales.")
        intErrors = intErrors + 1
      End If
    End If

    CEGerror.SetError(SocialSecurityNoCorrMaskedTextBox, strError)

    'Employee Name Correct
    strError = ""

    ' A first name is required in every case: at least 2 characters once blanks are trimmed.
    If FirstNameCorrTextBox.Text.Trim.Length < 2 Then
      strError = GetTextLanguage("Please include a minimum of 2 characters for the name.", "Favor de incluir como mínimo 2 carateres en el nombre.")
      intErrors += 1
    End If

    If NameIncorrFlagCheckBox.Checked Then
      ' The name counts as unchanged only when all four parts equal the stored originals. If both
      ' name rules fail, intErrors rises by 2 but only this second message is shown.
      If FirstNameCorrTextBox.Text = drF499R2cW2c.FirstName And MiddleNameCorrTextBox.Text = drF499R2cW2c.MiddleName And LastFatherCorrTextBox.Text = drF499R2cW2c.LastFather And LastMotherCorrTextBox.Text = drF499R2cW2c.LastMother Then
        strError = GetTextLanguage("If you selected that the Name is incorrect, the correct Name can not be the same as the original.", "El nombre en la corrección no puede ser igual al de la W2 original.")
        intErrors = intErrors + 1
      End If
    End If

    ' All name errors appear beside the second last-name box, whichever part caused them.
    CEGerror.SetError(LastMotherCorrTextBox, strError)

    'Address
    strError = ""

    ' Text made only of spaces gets past IsNullOrEmpty and is then caught by the trimmed length
    ' test below it.
    If String.IsNullOrEmpty(Me.Address1CorrTextBox.Text) Then
      intErrors += 1
      strError = GetTextLanguage("Please include the postal address.", "Favor de incluir la dirección postal.")
    ElseIf Trim(Me.Address1CorrTextBox.Text).Length < 4 Then
      intErrors += 1
      strError = GetTextLanguage("Please include a minimum of 4 characters for the postal address.", "Favor de incluir como mínimo 4 letras en la dirección postal.")
    End If

    CEGerror.SetError(Address1CorrTextBox, strError)

    'City
    strError = ""

    If String.IsNullOrEmpty(Me.CityCorrTextBox.Text) Then
      intErrors += 1
      strError = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
    ElseIf Trim(Me.CityCorrTextBox.Text).Length < 4 Then
      intErrors += 1
      strError = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
    End If

    CEGerror.SetError(CityCorrTextBox, strError)

    'State
    strError = ""

    ' Only a trimmed length of exactly 2 goes through ValidState; longer text raises no state
    ' error here.
    If String.IsNullOrEmpty(Me.StateCorrTextBox.Text) Then
      intErrors += 1
      strError = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
    ElseIf Trim(Me.StateCorrTextBox.Text).Length < 2 Then
      intErrors += 1
      strError = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
    ElseIf Trim(Me.StateCorrTextBox.Text).Length = 2 Then
      If Not ValidState(Me.StateCorrTextBox.Text) Then
        intErrors += 1
        strError = GetTextLanguage("Please enter a valid state", "Favor de incluir solo letras en el pais.")
      End If
    End If

    CEGerror.SetError(StateCorrTextBox, strError)

    'ZipCodeCorr
    strError = ""

    ' Once the text has at least 5 characters, ValidZipCode also rejects non-digits, listed
    ' patterns and any length other than 5 or 9.
    If String.IsNullOrEmpty(Me.ZipCodeCorrMaskedTextBox.Text) Then
      intErrors += 1
      strError = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
    ElseIf Trim(Me.ZipCodeCorrMaskedTextBox.Text).Length < 5 Then
      intErrors += 1
      strError = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
    Else
      If Not ValidZipCode(Me.ZipCodeCorrMaskedTextBox.Text) Then
        intErrors += 1
        strError = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
      End If
    End If

    CEGerror.SetError(ZipCodeCorrMaskedTextBox, strError)

    'Social Security Wages
    Dim decSocSecWages As Decimal

    strError = ""

    ' decSocSecWages keeps whichever value is in effect, corrected or original. The Medicare check
    ' and the combined limit below both use it.
    If Me.SocSecWagesFlagCheckBox.Checked Then
      If Me.SocSecWagesCorrNumericTextBox.Value > drPayrollSettings.MaxSocialSecurity Then
        intErrors += 1
        strError = String.Format(GetTextLanguage( _
        "The amount in Social Security Wages is higher than the {0:C} allowed.", _
        "La cantidad en Sueldos de Seguro Social es mayor a los {0:C} permitidos."), _
        drPayrollSettings.MaxSocialSecurity)
      End If
      decSocSecWages = Me.SocSecWagesCorrNumericTextBox.Value
    Else
      decSocSecWages = Me.SocSecWagesNumericTextBox.Value
    End If

    CEGerror.SetError(SocSecWagesCorrNumericTextBox, strError)

    'Pension 
    strError = ""

    ' decCostAnn is the pension cost in effect, used for the date pairing rule below.
    If CostPensionAnnuityFlagCheckBox.Checked Then

      decCostAnn = Me.CostPensionAnnuityCorrNumericTextBox.Value
    Else

      decCostAnn = Me.CostPensionAnnuityNumericTextBox.Value
    End If

    ' Pension cost and start date must appear together. For example, a cost of 500 with a blank
    ' date fails, and a cost of 0 with a valid date also fails.
    If (Not IsDate(DatePenStartTextBox.Text) And decCostAnn > 0) Or (decCostAnn = 0 And IsDate(DatePenStartTextBox.Text)) Then
      intErrors += 1
      strError = GetTextLanguage("If you hace Cost of Pension, " & _
      "you must include the Date and viceversa.", "Si incluye costo de Pension " & _
      "debe incluir la fecha en que comenzó a recibir la pension y viceversa.")
    End If

    CEGerror.SetError(CostPensionAnnuityNumericTextBox, strError)

    'Retirement Funds - CODA Plans validation
    strError = ""

    'Datas needed on the if because Retirement fund and CODA plans is only in IEL
    If MyHostType = ReturnType.IEL Then

      ' Each value is the corrected amount when its flag is checked and the original otherwise, so
      ' an unflagged original can still trigger the conflict.
      Dim decFund, decCodaPlans As Decimal

      If Me.RetirementFundFlagCheckBox.Checked Then
        decFund = Me.RetirementFundCorrNumericTextBox.Value
      Else
        decFund = Me.RetirementFundNumericTextBox.Value
      End If

      If Me.ContCODAPlansFlagCheckBox.Checked Then
        decCodaPlans = Me.ContCODAPlansCorrNumericTextBox.Value
      Else
        decCodaPlans = Me.ContCODAPlansNumericTextBox.Value
      End If

      'Validation if the retirement fun and the coda plans has values
      If Me.RetirementFundFlagCheckBox.Checked AndAlso decFund > 0 And decCodaPlans > 0 Then
        ' In this rule AndAlso binds looser than And, so the test reads: flag checked, and both
        ' values above zero.
        intErrors += 1
        strError = GetTextLanguage("You can't have both Retirement Fund and Contributions" & _
        " of CODA Plans.", "No puede tener ambos: Fondo de Retiro y Contribuciones a Planes Cualificados.")
      End If

      ' The retirement-fund ceiling check below sets this same control again and keeps this
      ' message unless its own check fails and replaces it.
      CEGerror.SetError(Me.RetirementFundNumericTextBox, strError)

      strError = ""

      ' This is the same conflict rule seen from the CODA side. With both flags checked and both
      ' values positive, intErrors rises by 2, one for each control.
      If Me.ContCODAPlansFlagCheckBox.Checked AndAlso decFund > 0 And decCodaPlans > 0 Then
        intErrors += 1
        strError = GetTextLanguage("You can't have both Retirement Fund and Contributions" & _
        " of CODA Plans.", "No puede tener ambos: Fondo de Retiro y Contribuciones a Planes Cualificados.")
      End If

      ' The two CODA ceiling checks below set this same control again and keep this message
      ' unless one of their own checks fails and replaces it.
      CEGerror.SetError(Me.ContCODAPlansNumericTextBox, strError)

      strError = ""

    End If

    'Wages, Comissions, Allowances, Tips, Tax Withheld and Retirement Funds validation
    'Wages validation.
    Dim decWages As Decimal
    ' The effective wages, commissions, allowances and tips are added together and used as the
    ' total-wages ceiling for tax withheld, retirement fund, reimbursed expenses and CODA plans.
    ' Example: 20000 + 0 + 1000 + 0 sets a ceiling of 21000.
    If Me.WagesFlagCheckBox.Checked Then
      decWages = Me.WagesCorrNumericTextBox.Value
    Else
      decWages = Me.WagesNumericTextBox.Value
    End If

    'Comissions validation.
    Dim decComis As Decimal
    If Me.CommissionsFlagCheckBox.Checked Then
      decComis = Me.CommissionsCorrNumericTextBox.Value
    Else
      decComis = Me.CommissionsNumericTextBox.Value
    End If

    'Allowances validation.
    Dim decAllow1 As Decimal
    If Me.AllowancesFlagCheckBox.Checked Then
      decAllow1 = Me.AllowancesCorrNumericTextBox.Value
    Else
      decAllow1 = Me.AllowancesNumericTextBox.Value
    End If

    Dim decTips1 As Decimal
    If Me.TipsFlagCheckBox.Checked Then
      decTips1 = Me.TipsCorrNumericTextBox.Value
    Else
      decTips1 = Me.TipsNumericTextBox.Value
    End If

    'Tax Withheld validation.
    If Me.TaxWithheldFlagCheckBox.Checked Then
      ' The withheld amount tested is the corrected one when flagged and the original otherwise,
      ' always against the same effective total.
      If Me.TaxWithheldCorrNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount Withheld can not be greater than Total" & _
        " wages.", "La Cantidad Retenida no puede ser mayor al total de Sueldos.")
      End If
    Else
      If Me.TaxWithheldNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount Withheld can not be greater than Total" & _
        " wages.", "La Cantidad Retenida no puede ser mayor al total de Sueldos.")
      End If
    End If

    CEGerror.SetError(Me.TaxWithheldNumericTextBox, strError)

    strError = ""
    If MyHostType = ReturnType.IEL Then strError = CEGerror.GetError(RetirementFundNumericTextBox)

    'Retirement funds validation
    If Me.RetirementFundFlagCheckBox.Checked Then
      If Me.RetirementFundCorrNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in Retirement Funds can not be greater " & _
        "than Total wages.", "La cantidad en fondo de retiro no puede ser mayor al total de Sueldos.")
      End If
    Else
      If Me.RetirementFundNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in Retirement Funds can not be greater " & _
        "than Total wages.", "La cantidad en fondo de retiro no puede ser mayor al total de Sueldos.")
      End If
    End If

    ' Outside IEL the retirement message starts empty, so only the total-wages rule decides it.
    CEGerror.SetError(RetirementFundNumericTextBox, strError)

    strError = ""

    'Reimbursed Expenses Flag
    If Me.ReimbursedExpensesFlagCheckBox.Checked Then
      ' The reimbursed-expense ceiling follows the same flag choice and the same total as tax
      ' withheld.
      If Me.ReimbursedExpensesCorrNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in Reimbursed Expenses can not be greater " & _
        "than Total wages.", "La cantidad en gastos reembolsados no puede ser mayor al total de Sueldos.")
      End If
    Else
      If Me.ReimbursedExpensesNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in Reimbursed Expenses can not be greater " & _
        "than Total wages.", "La cantidad en gastos reembolsados no puede ser mayor al total de Sueldos.")
      End If
    End If
    CEGerror.SetError(ReimbursedExpensesNumericTextBox, strError)

    strError = ""
    If MyHostType = ReturnType.IEL Then strError = CEGerror.GetError(ContCODAPlansNumericTextBox)

    'Contributions of CODA PLans Flag
    If Me.ContCODAPlansFlagCheckBox.Checked Then
      If Me.ContCODAPlansCorrNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in CODA plans can not be greater than " & _
        "Total wages.", "La cantidad en Aportaciones a Planes Cualific. no puede ser mayor al total de Sueldos.")
      End If
    Else
      If Me.ContCODAPlansNumericTextBox.Value > decWages + decComis + decAllow1 + decTips1 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in CODA plans can not be greater than " & _
        "Total wages.", "La cantidad en Aportaciones a Planes Cualific. no puede ser mayor al total de Sueldos.")
      End If
    End If
    CEGerror.SetError(ContCODAPlansNumericTextBox, strError)

    strError = CEGerror.GetError(ContCODAPlansNumericTextBox)

    'Validate Contributions of CODA plans is not more than $11000.00
    If Me.ContCODAPlansFlagCheckBox.Checked Then
      ' The CODA limit is the fixed 11000 written in the code, unlike the Social Security limits,
      ' which come from the payroll settings row.
      If Me.ContCODAPlansCorrNumericTextBox.Value > 11000 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in CODA plans can not be greater than " & _
        "$11,000.", "La cantidad en Aportaciones a Planes Cualific. no puede ser mayor a " & _
                   "$11,000.")
      End If
    Else
      If Me.ContCODAPlansNumericTextBox.Value > 11000 Then
        intErrors += 1
        strError = GetTextLanguage("The amount in CODA plans can not be greater than " & _
        "$11,000.", "La cantidad en Aportaciones a Planes Cualific. no puede ser mayor a " & _
                   "$11,000.")
      End If
    End If
    CEGerror.SetError(ContCODAPlansNumericTextBox, strError)

    strError = ""

    'Social Security Tips
    Dim decSSTips As Decimal
    ' decSSTips keeps the effective Social Security tips for the Medicare and combined-limit
    ' checks below.
    If Me.SocSecTipsFlagCheckBox.Checked Then
      If Me.SocSecTipsCorrNumericTextBox.Value > drPayrollSettings.MaxSocialSecurity Then
        intErrors += 1
        strError = String.Format( _
          "The amount in Social Security Tips is higher than the {0:C} allowed. ", drPayrollSettings.MaxSocialSecurity)
      End If
      decSSTips = Me.SocSecTipsCorrNumericTextBox.Value
    Else
      decSSTips = Me.SocSecTipsNumericTextBox.Value
    End If

    CEGerror.SetError(SocSecTipsCorrNumericTextBox, strError)

    'Minimum is 0 no need to validate

    strError = ""

    'SocSecTaxWithheld
    If Me.SocSecTaxWithheldFlagCheckBox.Checked Then
      ' Tax withheld is tested only when flagged, and only the corrected value is compared with
      ' MaxSocSecTaxWith.
      If Me.SocSecTaxWithheldCorrNumericTextBox.Value > drPayrollSettings.MaxSocSecTaxWith Then
        intErrors += 1
        strError = String.Format( _
          "The amount in Social Security Tax Withheld is higher than the {0:C} allowed. ", _
          drPayrollSettings.MaxSocSecTaxWith)
      End If
    End If
    CEGerror.SetError(SocSecTaxWithheldCorrNumericTextBox, strError)

    strError = ""

    'Medicare Validation: Medicate Wages and Tips
    If Me.MedWagesTipsFlagCheckBox.Checked Then
      ' Example: effective Social Security wages 50000 and tips 2000 require corrected Medicare
      ' wages and tips of at least 52000. An unflagged Medicare amount is not checked.
      If Me.MedWagesTipsCorrNumericTextBox.Value < (decSocSecWages + decSSTips) Then
        intErrors += 1
        strError = String.Format("The amount in Medicare Wages and Tips must be equal " & _
        "or greater than to the sum of the amount in Social Security Wages and the amount " & _
        "in Social Security Tips ({0:C}). ", (decSocSecWages + decSSTips))
      End If
    End If
    CEGerror.SetError(MedWagesTipsCorrNumericTextBox, strError)

    strError = ""

    'Validations  decSocSecWages + decSSTips can not be higher than the Social Security maximum
    If decSocSecWages + decSSTips > drPayrollSettings.MaxSocialSecurity Then
      intErrors += 1
      MsgBox(String.Format( _
        "The sum of Social Security Wages and Social Security Tips must not exceed the {0:C} allowed.", _
        drPayrollSettings.MaxSocialSecurity), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
    End If

    ' The reason must have at least 5 characters once trimmed. It is reported both by message box
    ' and by the icon set just below.
    If ReasonsChangeTextBox.Text.Trim.Length < 5 Then
      strError = GetTextLanguage("Please include the reason for the correction.", "Favor de incluir la razón de la corrección.")

      intErrors += 1
      MsgBox(GetTextLanguage("Please include the reason for the correction.", "Favor de incluir la razón de la corrección."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
    End If

    CEGerror.SetError(ReasonsChangeTextBox, strError)
    strError = ""
    ' Any rule that failed, including the two reported only through message boxes, makes the
    ' method return False.
    If intErrors = 0 Then
      Return True
    Else
      Return False
    End If
  End Function

  Private Function ValidSSN(ByVal SSN As String) As Boolean

    ' The 9 passed to both Utilities checks matches the digit count of a Social Security number.
    If (Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9)) Then
      Return False
    Else
      Return True
    End If
  End Function

  Private Function ValidZipCode(ByVal Zip As String) As Boolean

    Dim iCnt As Integer
    ' Mid is 1-based, so the loop visits every character. A dash or a space makes the code fail
    ' before the pattern list is checked.
    For iCnt = 1 To Zip.Length
      If Not IsNumeric(Mid(Zip, iCnt, 1)) Then
        Return False
      End If
    Next

    ' Listed repeated or sequential codes are rejected in both the 5-digit and the 9-digit form.
    Select Case Zip
      Case "11111", "22222", "33333", "44444", "55555", _
           "66666", "77777", "88888", "99999", "00000", _
           "12345", "111111111", "222222222", "333333333", _
           "444444444", "555555555", "666666666", "777777777", _
           "888888888", "999999999", "000000000", "123456789", _
           "012345678"
        Return False
    End Select

    ' Example: "00918" passes, "1234A" fails in the loop and "123456" fails here because it is all
    ' digits but 6 long.
    If Not ((Zip.Trim.Length = 5) Or (Zip.Trim.Length = 9)) Then
      Return False
    End If

    Return True

  End Function

  Private Function ValidState(ByVal State As String) As Boolean

    ' Only the first two characters are tested for digits. Mid past the end returns an empty
    ' string, which IsNumeric treats as not numeric. Example: "P1" fails and "PR" passes.
    If (IsNumeric(Mid(State, 1, 1))) Or (IsNumeric(Mid(State, 2, 1))) Then
      Return False
    Else
      Return True
    End If
  End Function


  ''' <summary>
  ''' The user is asked only when the current row has changed and is new or being edited; otherwise
  ''' the form closes without a prompt.
  ''' </summary>
  Public Function CloseForm() As Boolean

    '----------------------------------------------------------------
    'This function is called just before we close the form. The return
    'will tell whether we should close the form or not.
    'True = Yes close
    'False = Remain opened to correct information
    '----------------------------------------------------------------


    Dim drvCurrent As DataRowView

    drvCurrent = DirectCast(tblF499R2cW2cBindingSource.Current, DataRowView)

    Dim answer As MsgBoxResult

    ' Or evaluates both IsNew and IsEdit; either one true is enough.
    If Utilities.DataRowChanged(drvCurrent.Row) AndAlso (drvCurrent.IsNew Or drvCurrent.IsEdit) Then
      answer = MsgBox(GetTextLanguage( _
                      "Do you wish to save changes made?", _
                      "Quiere guardar los cambios?"), _
                      MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, _
                         My.Settings.MsgBoxTitle)

      If answer = MsgBoxResult.Cancel Then
        Return False
      ElseIf answer = MsgBoxResult.Yes Then

        ' On Yes, a failed validation or save keeps the form open so the user can act on the
        ' icons.
        If SaveData() Then   'if save does not work then do not close
          RaiseEvent OnSaveData()
        Else
          Return False
        End If

      ElseIf answer = MsgBoxResult.No Then
        ' On No, CancelEdit drops pending edits to the current item, and the method then returns
        ' True.
        tblF499R2cW2cBindingSource.CancelEdit()
      End If
    End If

    Return True
  End Function

  Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
    ' ENGLanguage alone chooses the text, so each message must be passed in both English and
    ' Spanish.
    If ENGLanguage = True Then
      Return parEnglishText
    Else
      Return parSpanishText
    End If
  End Function

  Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

    ' The confirmation and OnSaveData happen only after a successful save. Failures were already
    ' reported by SaveData or MyErrorHandler.
    If SaveData() Then
      MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente"), _
              MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
      'Se crea evento para guardar datos en la base de datos.
      RaiseEvent OnSaveData()
    End If

  End Sub

End Class
