Partial Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF499R2C_rev0911))
        CEGerror.SetIconAlignment(Me.RetirementFundDiffNumericTextBox, CType(resources.GetObject("RetirementFundDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.RetirementFundDiffNumericTextBox, CType(resources.GetObject("RetirementFundDiffNumericTextBox.IconPadding"), Integer))
        Me.RetirementFundDiffNumericTextBox.Name = "RetirementFundDiffNumericTextBox"
        Me.RetirementFundDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.RetirementFundDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.RetirementFundDiffNumericTextBox.ReadOnly = True
        Me.RetirementFundDiffNumericTextBox.ShowNegativeColor = True
        Me.RetirementFundDiffNumericTextBox.TabStop = False
        Me.RetirementFundDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'TaxWithheldDiffNumericTextBox
        '
        resources.ApplyResources(Me.TaxWithheldDiffNumericTextBox, "TaxWithheldDiffNumericTextBox")
        Me.TaxWithheldDiffNumericTextBox.AllowNegatives = True
        Me.TaxWithheldDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TaxWithheldDiff", True))
        Me.TaxWithheldDiffNumericTextBox.DecimalPlaces = 2
        Me.TaxWithheldDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.TaxWithheldDiffNumericTextBox, resources.GetString("TaxWithheldDiffNumericTextBox.Error"))
        Me.TaxWithheldDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.TaxWithheldDiffNumericTextBox, CType(resources.GetObject("TaxWithheldDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TaxWithheldDiffNumericTextBox, CType(resources.GetObject("TaxWithheldDiffNumericTextBox.IconPadding"), Integer))
        Me.TaxWithheldDiffNumericTextBox.Name = "TaxWithheldDiffNumericTextBox"
        Me.TaxWithheldDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWithheldDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.TaxWithheldDiffNumericTextBox.ReadOnly = True
        Me.TaxWithheldDiffNumericTextBox.ShowNegativeColor = True
        Me.TaxWithheldDiffNumericTextBox.TabStop = False
        Me.TaxWithheldDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'TaxWithheldCorrNumericTextBox
        '
        resources.ApplyResources(Me.TaxWithheldCorrNumericTextBox, "TaxWithheldCorrNumericTextBox")
        Me.TaxWithheldCorrNumericTextBox.AllowNegatives = False
        Me.TaxWithheldCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TaxWithheldCorr", True))
        Me.TaxWithheldCorrNumericTextBox.DecimalPlaces = 2
        Me.TaxWithheldCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.TaxWithheldCorrNumericTextBox, resources.GetString("TaxWithheldCorrNumericTextBox.Error"))
        Me.TaxWithheldCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.TaxWithheldCorrNumericTextBox, CType(resources.GetObject("TaxWithheldCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TaxWithheldCorrNumericTextBox, CType(resources.GetObject("TaxWithheldCorrNumericTextBox.IconPadding"), Integer))
        Me.TaxWithheldCorrNumericTextBox.Name = "TaxWithheldCorrNumericTextBox"
        Me.TaxWithheldCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWithheldCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.TaxWithheldCorrNumericTextBox.ReadOnly = True
        Me.TaxWithheldCorrNumericTextBox.ShowNegativeColor = True
        Me.TaxWithheldCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'ReimbursedExpensesCorrNumericTextBox
        '
        resources.ApplyResources(Me.ReimbursedExpensesCorrNumericTextBox, "ReimbursedExpensesCorrNumericTextBox")
        Me.ReimbursedExpensesCorrNumericTextBox.AllowNegatives = False
        Me.ReimbursedExpensesCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ReimbursedExpensesCorr", True))
        Me.ReimbursedExpensesCorrNumericTextBox.DecimalPlaces = 2
        Me.ReimbursedExpensesCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.ReimbursedExpensesCorrNumericTextBox, resources.GetString("ReimbursedExpensesCorrNumericTextBox.Error"))
        Me.ReimbursedExpensesCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.ReimbursedExpensesCorrNumericTextBox, CType(resources.GetObject("ReimbursedExpensesCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.ReimbursedExpensesCorrNumericTextBox, CType(resources.GetObject("ReimbursedExpensesCorrNumericTextBox.IconPadding"), Integer))
        Me.ReimbursedExpensesCorrNumericTextBox.Name = "ReimbursedExpensesCorrNumericTextBox"
        Me.ReimbursedExpensesCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.ReimbursedExpensesCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.ReimbursedExpensesCorrNumericTextBox.ReadOnly = True
        Me.ReimbursedExpensesCorrNumericTextBox.ShowNegativeColor = True
        Me.ReimbursedExpensesCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'TotalWagesCorrNumericTextBox
        '
        resources.ApplyResources(Me.TotalWagesCorrNumericTextBox, "TotalWagesCorrNumericTextBox")
        Me.TotalWagesCorrNumericTextBox.AllowNegatives = False
        Me.TotalWagesCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TotalWagesCorr", True))
        Me.TotalWagesCorrNumericTextBox.DecimalPlaces = 2
        Me.TotalWagesCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.TotalWagesCorrNumericTextBox, resources.GetString("TotalWagesCorrNumericTextBox.Error"))
        Me.TotalWagesCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.TotalWagesCorrNumericTextBox, CType(resources.GetObject("TotalWagesCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TotalWagesCorrNumericTextBox, CType(resources.GetObject("TotalWagesCorrNumericTextBox.IconPadding"), Integer))
        Me.TotalWagesCorrNumericTextBox.Name = "TotalWagesCorrNumericTextBox"
        Me.TotalWagesCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TotalWagesCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.TotalWagesCorrNumericTextBox.ReadOnly = True
        Me.TotalWagesCorrNumericTextBox.ShowNegativeColor = True
        Me.TotalWagesCorrNumericTextBox.TabStop = False
        Me.TotalWagesCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'TipsCorrNumericTextBox
        '
        resources.ApplyResources(Me.TipsCorrNumericTextBox, "TipsCorrNumericTextBox")
        Me.TipsCorrNumericTextBox.AllowNegatives = False
        Me.TipsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TipsCorr", True))
        Me.TipsCorrNumericTextBox.DecimalPlaces = 2
        Me.TipsCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.TipsCorrNumericTextBox, resources.GetString("TipsCorrNumericTextBox.Error"))
        Me.TipsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.TipsCorrNumericTextBox, CType(resources.GetObject("TipsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TipsCorrNumericTextBox, CType(resources.GetObject("TipsCorrNumericTextBox.IconPadding"), Integer))
        Me.TipsCorrNumericTextBox.Name = "TipsCorrNumericTextBox"
        Me.TipsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TipsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.TipsCorrNumericTextBox.ReadOnly = True
        Me.TipsCorrNumericTextBox.ShowNegativeColor = True
        Me.TipsCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'AllowancesCorrNumericTextBox
        '
        resources.ApplyResources(Me.AllowancesCorrNumericTextBox, "AllowancesCorrNumericTextBox")
        Me.AllowancesCorrNumericTextBox.AllowNegatives = False
        Me.AllowancesCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "AllowancesCorr", True))
        Me.AllowancesCorrNumericTextBox.DecimalPlaces = 2
        Me.AllowancesCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.AllowancesCorrNumericTextBox, resources.GetString("AllowancesCorrNumericTextBox.Error"))
        Me.AllowancesCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.AllowancesCorrNumericTextBox, CType(resources.GetObject("AllowancesCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.AllowancesCorrNumericTextBox, CType(resources.GetObject("AllowancesCorrNumericTextBox.IconPadding"), Integer))
        Me.AllowancesCorrNumericTextBox.Name = "AllowancesCorrNumericTextBox"
        Me.AllowancesCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.AllowancesCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.AllowancesCorrNumericTextBox.ReadOnly = True
        Me.AllowancesCorrNumericTextBox.ShowNegativeColor = True
        Me.AllowancesCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'CommissionsCorrNumericTextBox
        '
        resources.ApplyResources(Me.CommissionsCorrNumericTextBox, "CommissionsCorrNumericTextBox")
        Me.CommissionsCorrNumericTextBox.AllowNegatives = False
        Me.CommissionsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "CommissionsCorr", True))
        Me.CommissionsCorrNumericTextBox.DecimalPlaces = 2
        Me.CommissionsCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.CommissionsCorrNumericTextBox, resources.GetString("CommissionsCorrNumericTextBox.Error"))
        Me.CommissionsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.CommissionsCorrNumericTextBox, CType(resources.GetObject("CommissionsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CommissionsCorrNumericTextBox, CType(resources.GetObject("CommissionsCorrNumericTextBox.IconPadding"), Integer))
        Me.CommissionsCorrNumericTextBox.Name = "CommissionsCorrNumericTextBox"
        Me.CommissionsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CommissionsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.CommissionsCorrNumericTextBox.ReadOnly = True
        Me.CommissionsCorrNumericTextBox.ShowNegativeColor = True
        Me.CommissionsCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'WagesFlagCheckBox
        '
        resources.ApplyResources(Me.WagesFlagCheckBox, "WagesFlagCheckBox")
        Me.WagesFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "WagesFlag", True))
        CEGerror.SetError(Me.WagesFlagCheckBox, resources.GetString("WagesFlagCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.WagesFlagCheckBox, CType(resources.GetObject("WagesFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.WagesFlagCheckBox, CType(resources.GetObject("WagesFlagCheckBox.IconPadding"), Integer))
        Me.WagesFlagCheckBox.Name = "WagesFlagCheckBox"
        'CommissionsFlagCheckBox
        '
        resources.ApplyResources(Me.CommissionsFlagCheckBox, "CommissionsFlagCheckBox")
        Me.CommissionsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "CommissionsFlag", True))
        CEGerror.SetError(Me.CommissionsFlagCheckBox, resources.GetString("CommissionsFlagCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.CommissionsFlagCheckBox, CType(resources.GetObject("CommissionsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CommissionsFlagCheckBox, CType(resources.GetObject("CommissionsFlagCheckBox.IconPadding"), Integer))
        Me.CommissionsFlagCheckBox.Name = "CommissionsFlagCheckBox"
        'AllowancesFlagCheckBox
        '
        resources.ApplyResources(Me.AllowancesFlagCheckBox, "AllowancesFlagCheckBox")
        Me.AllowancesFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "AllowancesFlag", True))
        CEGerror.SetError(Me.AllowancesFlagCheckBox, resources.GetString("AllowancesFlagCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.AllowancesFlagCheckBox, CType(resources.GetObject("AllowancesFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.AllowancesFlagCheckBox, CType(resources.GetObject("AllowancesFlagCheckBox.IconPadding"), Integer))
        Me.AllowancesFlagCheckBox.Name = "AllowancesFlagCheckBox"
        'TipsFlagCheckBox
        '
        resources.ApplyResources(Me.TipsFlagCheckBox, "TipsFlagCheckBox")
        Me.TipsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "TipsFlag", True))
        CEGerror.SetError(Me.TipsFlagCheckBox, resources.GetString("TipsFlagCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.TipsFlagCheckBox, CType(resources.GetObject("TipsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TipsFlagCheckBox, CType(resources.GetObject("TipsFlagCheckBox.IconPadding"), Integer))
        Me.TipsFlagCheckBox.Name = "TipsFlagCheckBox"
        'WagesCorrNumericTextBox
        '
        resources.ApplyResources(Me.WagesCorrNumericTextBox, "WagesCorrNumericTextBox")
        Me.WagesCorrNumericTextBox.AllowNegatives = False
        Me.WagesCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "WagesCorr", True))
        Me.WagesCorrNumericTextBox.DecimalPlaces = 2
        Me.WagesCorrNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.WagesCorrNumericTextBox, resources.GetString("WagesCorrNumericTextBox.Error"))
        Me.WagesCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.WagesCorrNumericTextBox, CType(resources.GetObject("WagesCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.WagesCorrNumericTextBox, CType(resources.GetObject("WagesCorrNumericTextBox.IconPadding"), Integer))
        Me.WagesCorrNumericTextBox.Name = "WagesCorrNumericTextBox"
        Me.WagesCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.WagesCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.WagesCorrNumericTextBox.ReadOnly = True
        Me.WagesCorrNumericTextBox.ShowNegativeColor = True
        Me.WagesCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'ReimbursedExpensesDiffNumericTextBox
        '
        resources.ApplyResources(Me.ReimbursedExpensesDiffNumericTextBox, "ReimbursedExpensesDiffNumericTextBox")
        Me.ReimbursedExpensesDiffNumericTextBox.AllowNegatives = True
        Me.ReimbursedExpensesDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ReimbursedExpensesDiff", True))
        Me.ReimbursedExpensesDiffNumericTextBox.DecimalPlaces = 2
        Me.ReimbursedExpensesDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.ReimbursedExpensesDiffNumericTextBox, resources.GetString("ReimbursedExpensesDiffNumericTextBox.Error"))
        Me.ReimbursedExpensesDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.ReimbursedExpensesDiffNumericTextBox, CType(resources.GetObject("ReimbursedExpensesDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.ReimbursedExpensesDiffNumericTextBox, CType(resources.GetObject("ReimbursedExpensesDiffNumericTextBox.IconPadding"), Integer))
        Me.ReimbursedExpensesDiffNumericTextBox.Name = "ReimbursedExpensesDiffNumericTextBox"
        Me.ReimbursedExpensesDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.ReimbursedExpensesDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.ReimbursedExpensesDiffNumericTextBox.ReadOnly = True
        Me.ReimbursedExpensesDiffNumericTextBox.ShowNegativeColor = True
        Me.ReimbursedExpensesDiffNumericTextBox.TabStop = False
        Me.ReimbursedExpensesDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'TotalWagesDiffNumericTextBox
        '
        resources.ApplyResources(Me.TotalWagesDiffNumericTextBox, "TotalWagesDiffNumericTextBox")
        Me.TotalWagesDiffNumericTextBox.AllowNegatives = True
        Me.TotalWagesDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TotalWagesDiff", True))
        Me.TotalWagesDiffNumericTextBox.DecimalPlaces = 2
        Me.TotalWagesDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.TotalWagesDiffNumericTextBox, resources.GetString("TotalWagesDiffNumericTextBox.Error"))
        Me.TotalWagesDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.TotalWagesDiffNumericTextBox, CType(resources.GetObject("TotalWagesDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TotalWagesDiffNumericTextBox, CType(resources.GetObject("TotalWagesDiffNumericTextBox.IconPadding"), Integer))
        Me.TotalWagesDiffNumericTextBox.Name = "TotalWagesDiffNumericTextBox"
        Me.TotalWagesDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TotalWagesDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.TotalWagesDiffNumericTextBox.ReadOnly = True
        Me.TotalWagesDiffNumericTextBox.ShowNegativeColor = True
        Me.TotalWagesDiffNumericTextBox.TabStop = False
        Me.TotalWagesDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'TipsDiffNumericTextBox
        '
        resources.ApplyResources(Me.TipsDiffNumericTextBox, "TipsDiffNumericTextBox")
        Me.TipsDiffNumericTextBox.AllowNegatives = True
        Me.TipsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TipsDiff", True))
        Me.TipsDiffNumericTextBox.DecimalPlaces = 2
        Me.TipsDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.TipsDiffNumericTextBox, resources.GetString("TipsDiffNumericTextBox.Error"))
        Me.TipsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.TipsDiffNumericTextBox, CType(resources.GetObject("TipsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TipsDiffNumericTextBox, CType(resources.GetObject("TipsDiffNumericTextBox.IconPadding"), Integer))
        Me.TipsDiffNumericTextBox.Name = "TipsDiffNumericTextBox"
        Me.TipsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TipsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.TipsDiffNumericTextBox.ReadOnly = True
        Me.TipsDiffNumericTextBox.ShowNegativeColor = True
        Me.TipsDiffNumericTextBox.TabStop = False
        Me.TipsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'AllowancesDiffNumericTextBox
        '
        resources.ApplyResources(Me.AllowancesDiffNumericTextBox, "AllowancesDiffNumericTextBox")
        Me.AllowancesDiffNumericTextBox.AllowNegatives = True
        Me.AllowancesDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "AllowancesDiff", True))
        Me.AllowancesDiffNumericTextBox.DecimalPlaces = 2
        Me.AllowancesDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.AllowancesDiffNumericTextBox, resources.GetString("AllowancesDiffNumericTextBox.Error"))
        Me.AllowancesDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.AllowancesDiffNumericTextBox, CType(resources.GetObject("AllowancesDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.AllowancesDiffNumericTextBox, CType(resources.GetObject("AllowancesDiffNumericTextBox.IconPadding"), Integer))
        Me.AllowancesDiffNumericTextBox.Name = "AllowancesDiffNumericTextBox"
        Me.AllowancesDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.AllowancesDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.AllowancesDiffNumericTextBox.ReadOnly = True
        Me.AllowancesDiffNumericTextBox.ShowNegativeColor = True
        Me.AllowancesDiffNumericTextBox.TabStop = False
        Me.AllowancesDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'CommissionsDiffNumericTextBox
        '
        resources.ApplyResources(Me.CommissionsDiffNumericTextBox, "CommissionsDiffNumericTextBox")
        Me.CommissionsDiffNumericTextBox.AllowNegatives = True
        Me.CommissionsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "CommissionsDiff", True))
        Me.CommissionsDiffNumericTextBox.DecimalPlaces = 2
        Me.CommissionsDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.CommissionsDiffNumericTextBox, resources.GetString("CommissionsDiffNumericTextBox.Error"))
        Me.CommissionsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.CommissionsDiffNumericTextBox, CType(resources.GetObject("CommissionsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CommissionsDiffNumericTextBox, CType(resources.GetObject("CommissionsDiffNumericTextBox.IconPadding"), Integer))
        Me.CommissionsDiffNumericTextBox.Name = "CommissionsDiffNumericTextBox"
        Me.CommissionsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CommissionsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.CommissionsDiffNumericTextBox.ReadOnly = True
        Me.CommissionsDiffNumericTextBox.ShowNegativeColor = True
        Me.CommissionsDiffNumericTextBox.TabStop = False
        Me.CommissionsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'WagesDiffNumericTextBox
        '
        resources.ApplyResources(Me.WagesDiffNumericTextBox, "WagesDiffNumericTextBox")
        Me.WagesDiffNumericTextBox.AllowNegatives = True
        Me.WagesDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "WagesDiff", True))
        Me.WagesDiffNumericTextBox.DecimalPlaces = 2
        Me.WagesDiffNumericTextBox.DisplayAllDecimals = True
        CEGerror.SetError(Me.WagesDiffNumericTextBox, resources.GetString("WagesDiffNumericTextBox.Error"))
        Me.WagesDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        CEGerror.SetIconAlignment(Me.WagesDiffNumericTextBox, CType(resources.GetObject("WagesDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.WagesDiffNumericTextBox, CType(resources.GetObject("WagesDiffNumericTextBox.IconPadding"), Integer))
        Me.WagesDiffNumericTextBox.Name = "WagesDiffNumericTextBox"
        Me.WagesDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.WagesDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Standard
        Me.WagesDiffNumericTextBox.ReadOnly = True
        Me.WagesDiffNumericTextBox.ShowNegativeColor = True
        Me.WagesDiffNumericTextBox.TabStop = False
        Me.WagesDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        'CollapsablePanel1
        '
        resources.ApplyResources(Me.CollapsablePanel1, "CollapsablePanel1")
        Me.CollapsablePanel1.AnimationRate = 20
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        CEGerror.SetError(Me.CollapsablePanel1, resources.GetString("CollapsablePanel1.Error"))
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Basic Information"
        Me.CollapsablePanel1.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel1.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel1.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel1.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel1.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel1.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        CEGerror.SetIconAlignment(Me.CollapsablePanel1, CType(resources.GetObject("CollapsablePanel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CollapsablePanel1, CType(resources.GetObject("CollapsablePanel1.IconPadding"), Integer))
        Me.CollapsablePanel1.IsCollapsed = False
        Me.CollapsablePanel1.Name = "CollapsablePanel1"
        Me.CollapsablePanel1.ShowEffect = False
        Me.CollapsablePanel1.ShowHelp = False
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.CorrDupCheckBox, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LastMotherCorrTextBox, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LastFatherCorrTextBox, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.FirstNameCorrTextBox, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MiddleNameCorrTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.SocialSecurityNoCorrMaskedTextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel7, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.PayYearCorrTextBox, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.OperationCloseDateCorrTextBox, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Address1CorrTextBox, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Address2CorrTextBox, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 3, 0)
        CEGerror.SetError(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.Error"))
        CEGerror.SetIconAlignment(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.IconPadding"), Integer))
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        'CorrDupCheckBox
        '
        resources.ApplyResources(Me.CorrDupCheckBox, "CorrDupCheckBox")
        Me.CorrDupCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "CorrDup", True))
        CEGerror.SetError(Me.CorrDupCheckBox, resources.GetString("CorrDupCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.CorrDupCheckBox, CType(resources.GetObject("CorrDupCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CorrDupCheckBox, CType(resources.GetObject("CorrDupCheckBox.IconPadding"), Integer))
        Me.CorrDupCheckBox.Name = "CorrDupCheckBox"
        Me.CorrDupCheckBox.UseVisualStyleBackColor = True
        'LastMotherCorrTextBox
        '
        resources.ApplyResources(Me.LastMotherCorrTextBox, "LastMotherCorrTextBox")
        Me.LastMotherCorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LastMotherCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "LastMotherCorr", True))
        CEGerror.SetError(Me.LastMotherCorrTextBox, resources.GetString("LastMotherCorrTextBox.Error"))
        CEGerror.SetIconAlignment(Me.LastMotherCorrTextBox, CType(resources.GetObject("LastMotherCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.LastMotherCorrTextBox, CType(resources.GetObject("LastMotherCorrTextBox.IconPadding"), Integer))
        Me.LastMotherCorrTextBox.Name = "LastMotherCorrTextBox"
        Me.LastMotherCorrTextBox.ReadOnly = True
        'LastFatherCorrTextBox
        '
        resources.ApplyResources(Me.LastFatherCorrTextBox, "LastFatherCorrTextBox")
        Me.LastFatherCorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LastFatherCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "LastFatherCorr", True))
        CEGerror.SetError(Me.LastFatherCorrTextBox, resources.GetString("LastFatherCorrTextBox.Error"))
        CEGerror.SetIconAlignment(Me.LastFatherCorrTextBox, CType(resources.GetObject("LastFatherCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.LastFatherCorrTextBox, CType(resources.GetObject("LastFatherCorrTextBox.IconPadding"), Integer))
        Me.LastFatherCorrTextBox.Name = "LastFatherCorrTextBox"
        Me.LastFatherCorrTextBox.ReadOnly = True
        'FirstNameCorrTextBox
        '
        resources.ApplyResources(Me.FirstNameCorrTextBox, "FirstNameCorrTextBox")
        Me.FirstNameCorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.FirstNameCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "FirstNameCorr", True))
        CEGerror.SetError(Me.FirstNameCorrTextBox, resources.GetString("FirstNameCorrTextBox.Error"))
        CEGerror.SetIconAlignment(Me.FirstNameCorrTextBox, CType(resources.GetObject("FirstNameCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.FirstNameCorrTextBox, CType(resources.GetObject("FirstNameCorrTextBox.IconPadding"), Integer))
        Me.FirstNameCorrTextBox.Name = "FirstNameCorrTextBox"
        Me.FirstNameCorrTextBox.ReadOnly = True
        'MiddleNameCorrTextBox
        '
        resources.ApplyResources(Me.MiddleNameCorrTextBox, "MiddleNameCorrTextBox")
        Me.MiddleNameCorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MiddleNameCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MiddleNameCorr", True))
        CEGerror.SetError(Me.MiddleNameCorrTextBox, resources.GetString("MiddleNameCorrTextBox.Error"))
        CEGerror.SetIconAlignment(Me.MiddleNameCorrTextBox, CType(resources.GetObject("MiddleNameCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.MiddleNameCorrTextBox, CType(resources.GetObject("MiddleNameCorrTextBox.IconPadding"), Integer))
        Me.MiddleNameCorrTextBox.Name = "MiddleNameCorrTextBox"
        Me.MiddleNameCorrTextBox.ReadOnly = True
        'SocialSecurityNoCorrMaskedTextBox
        '
        resources.ApplyResources(Me.SocialSecurityNoCorrMaskedTextBox, "SocialSecurityNoCorrMaskedTextBox")
        Me.SocialSecurityNoCorrMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocialSecurityNoCorr", True))
        CEGerror.SetError(Me.SocialSecurityNoCorrMaskedTextBox, resources.GetString("SocialSecurityNoCorrMaskedTextBox.Error"))
        CEGerror.SetIconAlignment(Me.SocialSecurityNoCorrMaskedTextBox, CType(resources.GetObject("SocialSecurityNoCorrMaskedTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.SocialSecurityNoCorrMaskedTextBox, CType(resources.GetObject("SocialSecurityNoCorrMaskedTextBox.IconPadding"), Integer))
        Me.SocialSecurityNoCorrMaskedTextBox.Name = "SocialSecurityNoCorrMaskedTextBox"
        Me.SocialSecurityNoCorrMaskedTextBox.ReadOnly = True
        Me.SocialSecurityNoCorrMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        CEGerror.SetError(Me.Label1, resources.GetString("Label1.Error"))
        CEGerror.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Name = "Label1"
        'TableLayoutPanel9
        '
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel9, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.CompleteNameTextBox, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.NameIncorrFlagCheckBox, 0, 0)
        CEGerror.SetError(Me.TableLayoutPanel9, resources.GetString("TableLayoutPanel9.Error"))
        CEGerror.SetIconAlignment(Me.TableLayoutPanel9, CType(resources.GetObject("TableLayoutPanel9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TableLayoutPanel9, CType(resources.GetObject("TableLayoutPanel9.IconPadding"), Integer))
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        'CompleteNameTextBox
        '
        resources.ApplyResources(Me.CompleteNameTextBox, "CompleteNameTextBox")
        Me.CompleteNameTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CEGerror.SetError(Me.CompleteNameTextBox, resources.GetString("CompleteNameTextBox.Error"))
        CEGerror.SetIconAlignment(Me.CompleteNameTextBox, CType(resources.GetObject("CompleteNameTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CompleteNameTextBox, CType(resources.GetObject("CompleteNameTextBox.IconPadding"), Integer))
        Me.CompleteNameTextBox.Name = "CompleteNameTextBox"
        Me.CompleteNameTextBox.ReadOnly = True
        Me.CompleteNameTextBox.TabStop = False
        'NameIncorrFlagCheckBox
        '
        resources.ApplyResources(Me.NameIncorrFlagCheckBox, "NameIncorrFlagCheckBox")
        Me.NameIncorrFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "NameIncorrFlag", True))
        CEGerror.SetError(Me.NameIncorrFlagCheckBox, resources.GetString("NameIncorrFlagCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.NameIncorrFlagCheckBox, CType(resources.GetObject("NameIncorrFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.NameIncorrFlagCheckBox, CType(resources.GetObject("NameIncorrFlagCheckBox.IconPadding"), Integer))
        Me.NameIncorrFlagCheckBox.Name = "NameIncorrFlagCheckBox"
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        CEGerror.SetError(Me.Label32, resources.GetString("Label32.Error"))
        CEGerror.SetIconAlignment(Me.Label32, CType(resources.GetObject("Label32.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label32, CType(resources.GetObject("Label32.IconPadding"), Integer))
        Me.Label32.Name = "Label32"
        'TableLayoutPanel8
        '
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel8, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.SocialSecurityNoMaskedTextBox, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.SocSecIncorrFlagCheckBox, 0, 0)
        CEGerror.SetError(Me.TableLayoutPanel8, resources.GetString("TableLayoutPanel8.Error"))
        CEGerror.SetIconAlignment(Me.TableLayoutPanel8, CType(resources.GetObject("TableLayoutPanel8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TableLayoutPanel8, CType(resources.GetObject("TableLayoutPanel8.IconPadding"), Integer))
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        'SocialSecurityNoMaskedTextBox
        '
        resources.ApplyResources(Me.SocialSecurityNoMaskedTextBox, "SocialSecurityNoMaskedTextBox")
        CEGerror.SetError(Me.SocialSecurityNoMaskedTextBox, resources.GetString("SocialSecurityNoMaskedTextBox.Error"))
        CEGerror.SetIconAlignment(Me.SocialSecurityNoMaskedTextBox, CType(resources.GetObject("SocialSecurityNoMaskedTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.SocialSecurityNoMaskedTextBox, CType(resources.GetObject("SocialSecurityNoMaskedTextBox.IconPadding"), Integer))
        Me.SocialSecurityNoMaskedTextBox.Name = "SocialSecurityNoMaskedTextBox"
        Me.SocialSecurityNoMaskedTextBox.ReadOnly = True
        Me.SocialSecurityNoMaskedTextBox.TabStop = False
        Me.SocialSecurityNoMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        'SocSecIncorrFlagCheckBox
        '
        resources.ApplyResources(Me.SocSecIncorrFlagCheckBox, "SocSecIncorrFlagCheckBox")
        Me.SocSecIncorrFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "SocSecIncorrFlag", True))
        CEGerror.SetError(Me.SocSecIncorrFlagCheckBox, resources.GetString("SocSecIncorrFlagCheckBox.Error"))
        CEGerror.SetIconAlignment(Me.SocSecIncorrFlagCheckBox, CType(resources.GetObject("SocSecIncorrFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.SocSecIncorrFlagCheckBox, CType(resources.GetObject("SocSecIncorrFlagCheckBox.IconPadding"), Integer))
        Me.SocSecIncorrFlagCheckBox.Name = "SocSecIncorrFlagCheckBox"
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        CEGerror.SetError(Me.Label33, resources.GetString("Label33.Error"))
        CEGerror.SetIconAlignment(Me.Label33, CType(resources.GetObject("Label33.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label33, CType(resources.GetObject("Label33.IconPadding"), Integer))
        Me.Label33.Name = "Label33"
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        CEGerror.SetError(Me.Label34, resources.GetString("Label34.Error"))
        CEGerror.SetIconAlignment(Me.Label34, CType(resources.GetObject("Label34.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label34, CType(resources.GetObject("Label34.IconPadding"), Integer))
        Me.Label34.Name = "Label34"
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        CEGerror.SetError(Me.Label35, resources.GetString("Label35.Error"))
        CEGerror.SetIconAlignment(Me.Label35, CType(resources.GetObject("Label35.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label35, CType(resources.GetObject("Label35.IconPadding"), Integer))
        Me.Label35.Name = "Label35"
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        CEGerror.SetError(Me.Label36, resources.GetString("Label36.Error"))
        CEGerror.SetIconAlignment(Me.Label36, CType(resources.GetObject("Label36.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label36, CType(resources.GetObject("Label36.IconPadding"), Integer))
        Me.Label36.Name = "Label36"
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        CEGerror.SetError(Me.Label37, resources.GetString("Label37.Error"))
        CEGerror.SetIconAlignment(Me.Label37, CType(resources.GetObject("Label37.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label37, CType(resources.GetObject("Label37.IconPadding"), Integer))
        Me.Label37.Name = "Label37"
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        CEGerror.SetError(Me.Label38, resources.GetString("Label38.Error"))
        CEGerror.SetIconAlignment(Me.Label38, CType(resources.GetObject("Label38.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label38, CType(resources.GetObject("Label38.IconPadding"), Integer))
        Me.Label38.Name = "Label38"
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.CityCorrTextBox, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label39, 0, 0)
        CEGerror.SetError(Me.TableLayoutPanel4, resources.GetString("TableLayoutPanel4.Error"))
        CEGerror.SetIconAlignment(Me.TableLayoutPanel4, CType(resources.GetObject("TableLayoutPanel4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TableLayoutPanel4, CType(resources.GetObject("TableLayoutPanel4.IconPadding"), Integer))
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        'CityCorrTextBox
        '
        resources.ApplyResources(Me.CityCorrTextBox, "CityCorrTextBox")
        Me.CityCorrTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CityCorrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "CityCorr", True))
        CEGerror.SetError(Me.CityCorrTextBox, resources.GetString("CityCorrTextBox.Error"))
        CEGerror.SetIconAlignment(Me.CityCorrTextBox, CType(resources.GetObject("CityCorrTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.CityCorrTextBox, CType(resources.GetObject("CityCorrTextBox.IconPadding"), Integer))
        Me.CityCorrTextBox.Name = "CityCorrTextBox"
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        CEGerror.SetError(Me.Label39, resources.GetString("Label39.Error"))
        CEGerror.SetIconAlignment(Me.Label39, CType(resources.GetObject("Label39.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.Label39, CType(resources.GetObject("Label39.IconPadding"), Integer))
        Me.Label39.Name = "Label39"
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.StateCorrTextBox, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label40, 0, 0)
        CEGerror.SetError(Me.TableLayoutPanel5, resources.GetString("TableLayoutPanel5.Error"))
        CEGerror.SetIconAlignment(Me.TableLayoutPanel5, CType(resources.GetObject("TableLayoutPanel5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        CEGerror.SetIconPadding(Me.TableLayoutPanel5, CType(resources.GetObject("TableLayoutPanel5.IconPadding"), Integer))
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        'StateCorrTextBox
        '
        resources.ApplyResources(Me.StateCorrTextBox, "StateCorrTextBox")
    End Sub

End Class
