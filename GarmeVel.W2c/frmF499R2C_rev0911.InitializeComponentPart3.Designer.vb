Partial Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF499R2C_rev0911))
        Me.SocSecTaxWithheldCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.SocSecWagesCorrNumericTextBox, "SocSecWagesCorrNumericTextBox")
        Me.SocSecWagesCorrNumericTextBox.AllowNegatives = False
        Me.SocSecWagesCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecWagesCorr", True))
        Me.SocSecWagesCorrNumericTextBox.DecimalPlaces = 2
        Me.SocSecWagesCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecWagesCorrNumericTextBox, resources.GetString("SocSecWagesCorrNumericTextBox.Error"))
        Me.SocSecWagesCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecWagesCorrNumericTextBox, CType(resources.GetObject("SocSecWagesCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecWagesCorrNumericTextBox, CType(resources.GetObject("SocSecWagesCorrNumericTextBox.IconPadding"), Integer))
        Me.SocSecWagesCorrNumericTextBox.Name = "SocSecWagesCorrNumericTextBox"
        Me.SocSecWagesCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecWagesCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SocSecWagesCorrNumericTextBox.ReadOnly = True
        Me.SocSecWagesCorrNumericTextBox.ShowNegativeColor = True
        Me.SocSecWagesCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.Label18, "Label18")
        Me.CEGerror.SetError(Me.Label18, resources.GetString("Label18.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label18, CType(resources.GetObject("Label18.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label18, CType(resources.GetObject("Label18.IconPadding"), Integer))
        Me.Label18.Name = "Label18"
        resources.ApplyResources(Me.Label17, "Label17")
        Me.CEGerror.SetError(Me.Label17, resources.GetString("Label17.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label17, CType(resources.GetObject("Label17.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label17, CType(resources.GetObject("Label17.IconPadding"), Integer))
        Me.Label17.Name = "Label17"
        resources.ApplyResources(Me.Label16, "Label16")
        Me.CEGerror.SetError(Me.Label16, resources.GetString("Label16.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label16, CType(resources.GetObject("Label16.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label16, CType(resources.GetObject("Label16.IconPadding"), Integer))
        Me.Label16.Name = "Label16"
        resources.ApplyResources(Me.Label15, "Label15")
        Me.CEGerror.SetError(Me.Label15, resources.GetString("Label15.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label15, CType(resources.GetObject("Label15.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label15, CType(resources.GetObject("Label15.IconPadding"), Integer))
        Me.Label15.Name = "Label15"
        resources.ApplyResources(Me.Label14, "Label14")
        Me.CEGerror.SetError(Me.Label14, resources.GetString("Label14.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label14, CType(resources.GetObject("Label14.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label14, CType(resources.GetObject("Label14.IconPadding"), Integer))
        Me.Label14.Name = "Label14"
        resources.ApplyResources(Me.Label13, "Label13")
        Me.CEGerror.SetError(Me.Label13, resources.GetString("Label13.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label13, CType(resources.GetObject("Label13.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label13, CType(resources.GetObject("Label13.IconPadding"), Integer))
        Me.Label13.Name = "Label13"
        resources.ApplyResources(Me.Label12, "Label12")
        Me.CEGerror.SetError(Me.Label12, resources.GetString("Label12.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label12, CType(resources.GetObject("Label12.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label12, CType(resources.GetObject("Label12.IconPadding"), Integer))
        Me.Label12.Name = "Label12"
        resources.ApplyResources(Me.Label11, "Label11")
        Me.CEGerror.SetError(Me.Label11, resources.GetString("Label11.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label11, CType(resources.GetObject("Label11.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label11, CType(resources.GetObject("Label11.IconPadding"), Integer))
        Me.Label11.Name = "Label11"
        resources.ApplyResources(Me.Label10, "Label10")
        Me.CEGerror.SetError(Me.Label10, resources.GetString("Label10.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label10, CType(resources.GetObject("Label10.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label10, CType(resources.GetObject("Label10.IconPadding"), Integer))
        Me.Label10.Name = "Label10"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.CEGerror.SetError(Me.Label26, resources.GetString("Label26.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label26, CType(resources.GetObject("Label26.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label26, CType(resources.GetObject("Label26.IconPadding"), Integer))
        Me.Label26.Name = "Label26"
        resources.ApplyResources(Me.SalActNo324NumericTextBox, "SalActNo324NumericTextBox")
        Me.SalActNo324NumericTextBox.AllowNegatives = False
        Me.SalActNo324NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SalActNo324", True))
        Me.SalActNo324NumericTextBox.DecimalPlaces = 2
        Me.SalActNo324NumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SalActNo324NumericTextBox, resources.GetString("SalActNo324NumericTextBox.Error"))
        Me.SalActNo324NumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SalActNo324NumericTextBox, CType(resources.GetObject("SalActNo324NumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SalActNo324NumericTextBox, CType(resources.GetObject("SalActNo324NumericTextBox.IconPadding"), Integer))
        Me.SalActNo324NumericTextBox.Name = "SalActNo324NumericTextBox"
        Me.SalActNo324NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SalActNo324NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SalActNo324NumericTextBox.ReadOnly = True
        Me.SalActNo324NumericTextBox.ShowNegativeColor = True
        Me.SalActNo324NumericTextBox.TabStop = False
        Me.SalActNo324NumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.SalActNo324FlagCheckBox, "SalActNo324FlagCheckBox")
        Me.SalActNo324FlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "SalActNo324Flag", True))
        Me.CEGerror.SetError(Me.SalActNo324FlagCheckBox, resources.GetString("SalActNo324FlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.SalActNo324FlagCheckBox, CType(resources.GetObject("SalActNo324FlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SalActNo324FlagCheckBox, CType(resources.GetObject("SalActNo324FlagCheckBox.IconPadding"), Integer))
        Me.SalActNo324FlagCheckBox.Name = "SalActNo324FlagCheckBox"
        resources.ApplyResources(Me.SalActNo324CorrNumericTextBox, "SalActNo324CorrNumericTextBox")
        Me.SalActNo324CorrNumericTextBox.AllowNegatives = False
        Me.SalActNo324CorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SalActNo324Corr", True))
        Me.SalActNo324CorrNumericTextBox.DecimalPlaces = 2
        Me.SalActNo324CorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SalActNo324CorrNumericTextBox, resources.GetString("SalActNo324CorrNumericTextBox.Error"))
        Me.SalActNo324CorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SalActNo324CorrNumericTextBox, CType(resources.GetObject("SalActNo324CorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SalActNo324CorrNumericTextBox, CType(resources.GetObject("SalActNo324CorrNumericTextBox.IconPadding"), Integer))
        Me.SalActNo324CorrNumericTextBox.Name = "SalActNo324CorrNumericTextBox"
        Me.SalActNo324CorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SalActNo324CorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SalActNo324CorrNumericTextBox.ReadOnly = True
        Me.SalActNo324CorrNumericTextBox.ShowNegativeColor = True
        Me.SalActNo324CorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.ContCODAPlansNumericTextBox, "ContCODAPlansNumericTextBox")
        Me.ContCODAPlansNumericTextBox.AllowNegatives = False
        Me.ContCODAPlansNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ContCODAPlans", True))
        Me.ContCODAPlansNumericTextBox.DecimalPlaces = 2
        Me.ContCODAPlansNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.ContCODAPlansNumericTextBox, resources.GetString("ContCODAPlansNumericTextBox.Error"))
        Me.ContCODAPlansNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.ContCODAPlansNumericTextBox, CType(resources.GetObject("ContCODAPlansNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ContCODAPlansNumericTextBox, CType(resources.GetObject("ContCODAPlansNumericTextBox.IconPadding"), Integer))
        Me.ContCODAPlansNumericTextBox.Name = "ContCODAPlansNumericTextBox"
        Me.ContCODAPlansNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.ContCODAPlansNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.ContCODAPlansNumericTextBox.ReadOnly = True
        Me.ContCODAPlansNumericTextBox.ShowNegativeColor = True
        Me.ContCODAPlansNumericTextBox.TabStop = False
        Me.ContCODAPlansNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.ContCODAPlansFlagCheckBox, "ContCODAPlansFlagCheckBox")
        Me.ContCODAPlansFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "ContCODAPlansFlag", True))
        Me.CEGerror.SetError(Me.ContCODAPlansFlagCheckBox, resources.GetString("ContCODAPlansFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.ContCODAPlansFlagCheckBox, CType(resources.GetObject("ContCODAPlansFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ContCODAPlansFlagCheckBox, CType(resources.GetObject("ContCODAPlansFlagCheckBox.IconPadding"), Integer))
        Me.ContCODAPlansFlagCheckBox.Name = "ContCODAPlansFlagCheckBox"
        resources.ApplyResources(Me.RetirementFundFlagCheckBox, "RetirementFundFlagCheckBox")
        Me.RetirementFundFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "RetirementFundFlag", True))
        Me.CEGerror.SetError(Me.RetirementFundFlagCheckBox, resources.GetString("RetirementFundFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.RetirementFundFlagCheckBox, CType(resources.GetObject("RetirementFundFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.RetirementFundFlagCheckBox, CType(resources.GetObject("RetirementFundFlagCheckBox.IconPadding"), Integer))
        Me.RetirementFundFlagCheckBox.Name = "RetirementFundFlagCheckBox"
        resources.ApplyResources(Me.TaxWithheldFlagCheckBox, "TaxWithheldFlagCheckBox")
        Me.TaxWithheldFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "TaxWithheldFlag", True))
        Me.CEGerror.SetError(Me.TaxWithheldFlagCheckBox, resources.GetString("TaxWithheldFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.TaxWithheldFlagCheckBox, CType(resources.GetObject("TaxWithheldFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TaxWithheldFlagCheckBox, CType(resources.GetObject("TaxWithheldFlagCheckBox.IconPadding"), Integer))
        Me.TaxWithheldFlagCheckBox.Name = "TaxWithheldFlagCheckBox"
        resources.ApplyResources(Me.ReimbursedExpensesFlagCheckBox, "ReimbursedExpensesFlagCheckBox")
        Me.ReimbursedExpensesFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "ReimbursedExpensesFlag", True))
        Me.CEGerror.SetError(Me.ReimbursedExpensesFlagCheckBox, resources.GetString("ReimbursedExpensesFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.ReimbursedExpensesFlagCheckBox, CType(resources.GetObject("ReimbursedExpensesFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ReimbursedExpensesFlagCheckBox, CType(resources.GetObject("ReimbursedExpensesFlagCheckBox.IconPadding"), Integer))
        Me.ReimbursedExpensesFlagCheckBox.Name = "ReimbursedExpensesFlagCheckBox"
        resources.ApplyResources(Me.RetirementFundNumericTextBox, "RetirementFundNumericTextBox")
        Me.RetirementFundNumericTextBox.AllowNegatives = False
        Me.RetirementFundNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "RetirementFund", True))
        Me.RetirementFundNumericTextBox.DecimalPlaces = 2
        Me.RetirementFundNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.RetirementFundNumericTextBox, resources.GetString("RetirementFundNumericTextBox.Error"))
        Me.RetirementFundNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.RetirementFundNumericTextBox, CType(resources.GetObject("RetirementFundNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.RetirementFundNumericTextBox, CType(resources.GetObject("RetirementFundNumericTextBox.IconPadding"), Integer))
        Me.RetirementFundNumericTextBox.Name = "RetirementFundNumericTextBox"
        Me.RetirementFundNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.RetirementFundNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.RetirementFundNumericTextBox.ReadOnly = True
        Me.RetirementFundNumericTextBox.ShowNegativeColor = True
        Me.RetirementFundNumericTextBox.TabStop = False
        Me.RetirementFundNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.TaxWithheldNumericTextBox, "TaxWithheldNumericTextBox")
        Me.TaxWithheldNumericTextBox.AllowNegatives = False
        Me.TaxWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TaxWithheld", True))
        Me.TaxWithheldNumericTextBox.DecimalPlaces = 2
        Me.TaxWithheldNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.TaxWithheldNumericTextBox, resources.GetString("TaxWithheldNumericTextBox.Error"))
        Me.TaxWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.TaxWithheldNumericTextBox, CType(resources.GetObject("TaxWithheldNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TaxWithheldNumericTextBox, CType(resources.GetObject("TaxWithheldNumericTextBox.IconPadding"), Integer))
        Me.TaxWithheldNumericTextBox.Name = "TaxWithheldNumericTextBox"
        Me.TaxWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.TaxWithheldNumericTextBox.ReadOnly = True
        Me.TaxWithheldNumericTextBox.ShowNegativeColor = True
        Me.TaxWithheldNumericTextBox.TabStop = False
        Me.TaxWithheldNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.ReimbursedExpensesNumericTextBox, "ReimbursedExpensesNumericTextBox")
        Me.ReimbursedExpensesNumericTextBox.AllowNegatives = False
        Me.ReimbursedExpensesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ReimbursedExpenses", True))
        Me.ReimbursedExpensesNumericTextBox.DecimalPlaces = 2
        Me.ReimbursedExpensesNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.ReimbursedExpensesNumericTextBox, resources.GetString("ReimbursedExpensesNumericTextBox.Error"))
        Me.ReimbursedExpensesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.ReimbursedExpensesNumericTextBox, CType(resources.GetObject("ReimbursedExpensesNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ReimbursedExpensesNumericTextBox, CType(resources.GetObject("ReimbursedExpensesNumericTextBox.IconPadding"), Integer))
        Me.ReimbursedExpensesNumericTextBox.Name = "ReimbursedExpensesNumericTextBox"
        Me.ReimbursedExpensesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.ReimbursedExpensesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.ReimbursedExpensesNumericTextBox.ReadOnly = True
        Me.ReimbursedExpensesNumericTextBox.ShowNegativeColor = True
        Me.ReimbursedExpensesNumericTextBox.TabStop = False
        Me.ReimbursedExpensesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.TotalWagesNumericTextBox, "TotalWagesNumericTextBox")
        Me.TotalWagesNumericTextBox.AllowNegatives = False
        Me.TotalWagesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "TotalWages", True))
        Me.TotalWagesNumericTextBox.DecimalPlaces = 2
        Me.TotalWagesNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.TotalWagesNumericTextBox, resources.GetString("TotalWagesNumericTextBox.Error"))
        Me.TotalWagesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.TotalWagesNumericTextBox, CType(resources.GetObject("TotalWagesNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TotalWagesNumericTextBox, CType(resources.GetObject("TotalWagesNumericTextBox.IconPadding"), Integer))
        Me.TotalWagesNumericTextBox.Name = "TotalWagesNumericTextBox"
        Me.TotalWagesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TotalWagesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.TotalWagesNumericTextBox.ReadOnly = True
        Me.TotalWagesNumericTextBox.ShowNegativeColor = True
        Me.TotalWagesNumericTextBox.TabStop = False
        Me.TotalWagesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.TipsNumericTextBox, "TipsNumericTextBox")
        Me.TipsNumericTextBox.AllowNegatives = False
        Me.TipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Tips", True))
        Me.TipsNumericTextBox.DecimalPlaces = 2
        Me.TipsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.TipsNumericTextBox, resources.GetString("TipsNumericTextBox.Error"))
        Me.TipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.TipsNumericTextBox, CType(resources.GetObject("TipsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.TipsNumericTextBox, CType(resources.GetObject("TipsNumericTextBox.IconPadding"), Integer))
        Me.TipsNumericTextBox.Name = "TipsNumericTextBox"
        Me.TipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.TipsNumericTextBox.ReadOnly = True
        Me.TipsNumericTextBox.ShowNegativeColor = True
        Me.TipsNumericTextBox.TabStop = False
        Me.TipsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.AllowancesNumericTextBox, "AllowancesNumericTextBox")
        Me.AllowancesNumericTextBox.AllowNegatives = False
        Me.AllowancesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Allowances", True))
        Me.AllowancesNumericTextBox.DecimalPlaces = 2
        Me.AllowancesNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.AllowancesNumericTextBox, resources.GetString("AllowancesNumericTextBox.Error"))
        Me.AllowancesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.AllowancesNumericTextBox, CType(resources.GetObject("AllowancesNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.AllowancesNumericTextBox, CType(resources.GetObject("AllowancesNumericTextBox.IconPadding"), Integer))
        Me.AllowancesNumericTextBox.Name = "AllowancesNumericTextBox"
        Me.AllowancesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.AllowancesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.AllowancesNumericTextBox.ReadOnly = True
        Me.AllowancesNumericTextBox.ShowNegativeColor = True
        Me.AllowancesNumericTextBox.TabStop = False
        Me.AllowancesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.CommissionsNumericTextBox, "CommissionsNumericTextBox")
        Me.CommissionsNumericTextBox.AllowNegatives = False
        Me.CommissionsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Commissions", True))
        Me.CommissionsNumericTextBox.DecimalPlaces = 2
        Me.CommissionsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.CommissionsNumericTextBox, resources.GetString("CommissionsNumericTextBox.Error"))
        Me.CommissionsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.CommissionsNumericTextBox, CType(resources.GetObject("CommissionsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CommissionsNumericTextBox, CType(resources.GetObject("CommissionsNumericTextBox.IconPadding"), Integer))
        Me.CommissionsNumericTextBox.Name = "CommissionsNumericTextBox"
        Me.CommissionsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CommissionsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.CommissionsNumericTextBox.ReadOnly = True
        Me.CommissionsNumericTextBox.ShowNegativeColor = True
        Me.CommissionsNumericTextBox.TabStop = False
        Me.CommissionsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.WagesNumericTextBox, "WagesNumericTextBox")
        Me.WagesNumericTextBox.AllowNegatives = False
        Me.WagesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "Wages", True))
        Me.WagesNumericTextBox.DecimalPlaces = 2
        Me.WagesNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.WagesNumericTextBox, resources.GetString("WagesNumericTextBox.Error"))
        Me.WagesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.WagesNumericTextBox, CType(resources.GetObject("WagesNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.WagesNumericTextBox, CType(resources.GetObject("WagesNumericTextBox.IconPadding"), Integer))
        Me.WagesNumericTextBox.Name = "WagesNumericTextBox"
        Me.WagesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.WagesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.WagesNumericTextBox.ReadOnly = True
        Me.WagesNumericTextBox.ShowNegativeColor = True
        Me.WagesNumericTextBox.TabStop = False
        Me.WagesNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.UncMedTaxTipsDiffNumericTextBox, "UncMedTaxTipsDiffNumericTextBox")
        Me.UncMedTaxTipsDiffNumericTextBox.AllowNegatives = True
        Me.UncMedTaxTipsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "UncMedTaxTipsDiff", True))
        Me.UncMedTaxTipsDiffNumericTextBox.DecimalPlaces = 2
        Me.UncMedTaxTipsDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.UncMedTaxTipsDiffNumericTextBox, resources.GetString("UncMedTaxTipsDiffNumericTextBox.Error"))
        Me.UncMedTaxTipsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.UncMedTaxTipsDiffNumericTextBox, CType(resources.GetObject("UncMedTaxTipsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncMedTaxTipsDiffNumericTextBox, CType(resources.GetObject("UncMedTaxTipsDiffNumericTextBox.IconPadding"), Integer))
        Me.UncMedTaxTipsDiffNumericTextBox.Name = "UncMedTaxTipsDiffNumericTextBox"
        Me.UncMedTaxTipsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.UncMedTaxTipsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.UncMedTaxTipsDiffNumericTextBox.ReadOnly = True
        Me.UncMedTaxTipsDiffNumericTextBox.ShowNegativeColor = True
        Me.UncMedTaxTipsDiffNumericTextBox.TabStop = False
        Me.UncMedTaxTipsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.UncSocSecTaxTipsDiffNumericTextBox, "UncSocSecTaxTipsDiffNumericTextBox")
        Me.UncSocSecTaxTipsDiffNumericTextBox.AllowNegatives = True
        Me.UncSocSecTaxTipsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "UncSocSecTaxTipsDiff", True))
        Me.UncSocSecTaxTipsDiffNumericTextBox.DecimalPlaces = 2
        Me.UncSocSecTaxTipsDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.UncSocSecTaxTipsDiffNumericTextBox, resources.GetString("UncSocSecTaxTipsDiffNumericTextBox.Error"))
        Me.UncSocSecTaxTipsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.UncSocSecTaxTipsDiffNumericTextBox, CType(resources.GetObject("UncSocSecTaxTipsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncSocSecTaxTipsDiffNumericTextBox, CType(resources.GetObject("UncSocSecTaxTipsDiffNumericTextBox.IconPadding"), Integer))
        Me.UncSocSecTaxTipsDiffNumericTextBox.Name = "UncSocSecTaxTipsDiffNumericTextBox"
        Me.UncSocSecTaxTipsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.UncSocSecTaxTipsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.UncSocSecTaxTipsDiffNumericTextBox.ReadOnly = True
        Me.UncSocSecTaxTipsDiffNumericTextBox.ShowNegativeColor = True
        Me.UncSocSecTaxTipsDiffNumericTextBox.TabStop = False
        Me.UncSocSecTaxTipsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.SocSecTipsDiffNumericTextBox, "SocSecTipsDiffNumericTextBox")
        Me.SocSecTipsDiffNumericTextBox.AllowNegatives = True
        Me.SocSecTipsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecTipsDiff", True))
        Me.SocSecTipsDiffNumericTextBox.DecimalPlaces = 2
        Me.SocSecTipsDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecTipsDiffNumericTextBox, resources.GetString("SocSecTipsDiffNumericTextBox.Error"))
        Me.SocSecTipsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecTipsDiffNumericTextBox, CType(resources.GetObject("SocSecTipsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTipsDiffNumericTextBox, CType(resources.GetObject("SocSecTipsDiffNumericTextBox.IconPadding"), Integer))
        Me.SocSecTipsDiffNumericTextBox.Name = "SocSecTipsDiffNumericTextBox"
        Me.SocSecTipsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecTipsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SocSecTipsDiffNumericTextBox.ReadOnly = True
        Me.SocSecTipsDiffNumericTextBox.ShowNegativeColor = True
        Me.SocSecTipsDiffNumericTextBox.TabStop = False
        Me.SocSecTipsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.MedTaxWithheldDiffNumericTextBox, "MedTaxWithheldDiffNumericTextBox")
        Me.MedTaxWithheldDiffNumericTextBox.AllowNegatives = True
        Me.MedTaxWithheldDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MedTaxWithheldDiff", True))
        Me.MedTaxWithheldDiffNumericTextBox.DecimalPlaces = 2
        Me.MedTaxWithheldDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.MedTaxWithheldDiffNumericTextBox, resources.GetString("MedTaxWithheldDiffNumericTextBox.Error"))
        Me.MedTaxWithheldDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.MedTaxWithheldDiffNumericTextBox, CType(resources.GetObject("MedTaxWithheldDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedTaxWithheldDiffNumericTextBox, CType(resources.GetObject("MedTaxWithheldDiffNumericTextBox.IconPadding"), Integer))
        Me.MedTaxWithheldDiffNumericTextBox.Name = "MedTaxWithheldDiffNumericTextBox"
        Me.MedTaxWithheldDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.MedTaxWithheldDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.MedTaxWithheldDiffNumericTextBox.ReadOnly = True
        Me.MedTaxWithheldDiffNumericTextBox.ShowNegativeColor = True
        Me.MedTaxWithheldDiffNumericTextBox.TabStop = False
        Me.MedTaxWithheldDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.MedWagesTipsDiffNumericTextBox, "MedWagesTipsDiffNumericTextBox")
        Me.MedWagesTipsDiffNumericTextBox.AllowNegatives = True
        Me.MedWagesTipsDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MedWagesTipsDiff", True))
        Me.MedWagesTipsDiffNumericTextBox.DecimalPlaces = 2
        Me.MedWagesTipsDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.MedWagesTipsDiffNumericTextBox, resources.GetString("MedWagesTipsDiffNumericTextBox.Error"))
        Me.MedWagesTipsDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.MedWagesTipsDiffNumericTextBox, CType(resources.GetObject("MedWagesTipsDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedWagesTipsDiffNumericTextBox, CType(resources.GetObject("MedWagesTipsDiffNumericTextBox.IconPadding"), Integer))
        Me.MedWagesTipsDiffNumericTextBox.Name = "MedWagesTipsDiffNumericTextBox"
        Me.MedWagesTipsDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.MedWagesTipsDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.MedWagesTipsDiffNumericTextBox.ReadOnly = True
        Me.MedWagesTipsDiffNumericTextBox.ShowNegativeColor = True
        Me.MedWagesTipsDiffNumericTextBox.TabStop = False
        Me.MedWagesTipsDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.SocSecTaxWithheldDiffNumericTextBox, "SocSecTaxWithheldDiffNumericTextBox")
        Me.SocSecTaxWithheldDiffNumericTextBox.AllowNegatives = True
        Me.SocSecTaxWithheldDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecTaxWithheldDiff", True))
        Me.SocSecTaxWithheldDiffNumericTextBox.DecimalPlaces = 2
        Me.SocSecTaxWithheldDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecTaxWithheldDiffNumericTextBox, resources.GetString("SocSecTaxWithheldDiffNumericTextBox.Error"))
        Me.SocSecTaxWithheldDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecTaxWithheldDiffNumericTextBox, CType(resources.GetObject("SocSecTaxWithheldDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTaxWithheldDiffNumericTextBox, CType(resources.GetObject("SocSecTaxWithheldDiffNumericTextBox.IconPadding"), Integer))
        Me.SocSecTaxWithheldDiffNumericTextBox.Name = "SocSecTaxWithheldDiffNumericTextBox"
        Me.SocSecTaxWithheldDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecTaxWithheldDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SocSecTaxWithheldDiffNumericTextBox.ReadOnly = True
        Me.SocSecTaxWithheldDiffNumericTextBox.ShowNegativeColor = True
        Me.SocSecTaxWithheldDiffNumericTextBox.TabStop = False
        Me.SocSecTaxWithheldDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.SocSecWagesDiffNumericTextBox, "SocSecWagesDiffNumericTextBox")
        Me.SocSecWagesDiffNumericTextBox.AllowNegatives = True
        Me.SocSecWagesDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecWagesDiff", True))
        Me.SocSecWagesDiffNumericTextBox.DecimalPlaces = 2
        Me.SocSecWagesDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecWagesDiffNumericTextBox, resources.GetString("SocSecWagesDiffNumericTextBox.Error"))
        Me.SocSecWagesDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecWagesDiffNumericTextBox, CType(resources.GetObject("SocSecWagesDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecWagesDiffNumericTextBox, CType(resources.GetObject("SocSecWagesDiffNumericTextBox.IconPadding"), Integer))
        Me.SocSecWagesDiffNumericTextBox.Name = "SocSecWagesDiffNumericTextBox"
        Me.SocSecWagesDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecWagesDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SocSecWagesDiffNumericTextBox.ReadOnly = True
        Me.SocSecWagesDiffNumericTextBox.ShowNegativeColor = True
        Me.SocSecWagesDiffNumericTextBox.TabStop = False
        Me.SocSecWagesDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.SalActNo324DiffNumericTextBox, "SalActNo324DiffNumericTextBox")
        Me.SalActNo324DiffNumericTextBox.AllowNegatives = True
        Me.SalActNo324DiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SalActNo324Diff", True))
        Me.SalActNo324DiffNumericTextBox.DecimalPlaces = 2
        Me.SalActNo324DiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SalActNo324DiffNumericTextBox, resources.GetString("SalActNo324DiffNumericTextBox.Error"))
        Me.SalActNo324DiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SalActNo324DiffNumericTextBox, CType(resources.GetObject("SalActNo324DiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SalActNo324DiffNumericTextBox, CType(resources.GetObject("SalActNo324DiffNumericTextBox.IconPadding"), Integer))
        Me.SalActNo324DiffNumericTextBox.Name = "SalActNo324DiffNumericTextBox"
        Me.SalActNo324DiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SalActNo324DiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.SalActNo324DiffNumericTextBox.ReadOnly = True
        Me.SalActNo324DiffNumericTextBox.ShowNegativeColor = True
        Me.SalActNo324DiffNumericTextBox.TabStop = False
        Me.SalActNo324DiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.ContCODAPlansCorrNumericTextBox, "ContCODAPlansCorrNumericTextBox")
        Me.ContCODAPlansCorrNumericTextBox.AllowNegatives = False
        Me.ContCODAPlansCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ContCODAPlansCorr", True))
        Me.ContCODAPlansCorrNumericTextBox.DecimalPlaces = 2
        Me.ContCODAPlansCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.ContCODAPlansCorrNumericTextBox, resources.GetString("ContCODAPlansCorrNumericTextBox.Error"))
        Me.ContCODAPlansCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.ContCODAPlansCorrNumericTextBox, CType(resources.GetObject("ContCODAPlansCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ContCODAPlansCorrNumericTextBox, CType(resources.GetObject("ContCODAPlansCorrNumericTextBox.IconPadding"), Integer))
        Me.ContCODAPlansCorrNumericTextBox.Name = "ContCODAPlansCorrNumericTextBox"
        Me.ContCODAPlansCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.ContCODAPlansCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.ContCODAPlansCorrNumericTextBox.ReadOnly = True
        Me.ContCODAPlansCorrNumericTextBox.ShowNegativeColor = True
        Me.ContCODAPlansCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.ContCODAPlansDiffNumericTextBox, "ContCODAPlansDiffNumericTextBox")
        Me.ContCODAPlansDiffNumericTextBox.AllowNegatives = True
        Me.ContCODAPlansDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "ContCODAPlansDiff", True))
        Me.ContCODAPlansDiffNumericTextBox.DecimalPlaces = 2
        Me.ContCODAPlansDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.ContCODAPlansDiffNumericTextBox, resources.GetString("ContCODAPlansDiffNumericTextBox.Error"))
        Me.ContCODAPlansDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.ContCODAPlansDiffNumericTextBox, CType(resources.GetObject("ContCODAPlansDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.ContCODAPlansDiffNumericTextBox, CType(resources.GetObject("ContCODAPlansDiffNumericTextBox.IconPadding"), Integer))
        Me.ContCODAPlansDiffNumericTextBox.Name = "ContCODAPlansDiffNumericTextBox"
        Me.ContCODAPlansDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.ContCODAPlansDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.ContCODAPlansDiffNumericTextBox.ReadOnly = True
        Me.ContCODAPlansDiffNumericTextBox.ShowNegativeColor = True
        Me.ContCODAPlansDiffNumericTextBox.TabStop = False
        Me.ContCODAPlansDiffNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.RetirementFundCorrNumericTextBox, "RetirementFundCorrNumericTextBox")
        Me.RetirementFundCorrNumericTextBox.AllowNegatives = False
        Me.RetirementFundCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "RetirementFundCorr", True))
        Me.RetirementFundCorrNumericTextBox.DecimalPlaces = 2
        Me.RetirementFundCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.RetirementFundCorrNumericTextBox, resources.GetString("RetirementFundCorrNumericTextBox.Error"))
        Me.RetirementFundCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.RetirementFundCorrNumericTextBox, CType(resources.GetObject("RetirementFundCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.RetirementFundCorrNumericTextBox, CType(resources.GetObject("RetirementFundCorrNumericTextBox.IconPadding"), Integer))
        Me.RetirementFundCorrNumericTextBox.Name = "RetirementFundCorrNumericTextBox"
        Me.RetirementFundCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.RetirementFundCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.Prefix
        Me.RetirementFundCorrNumericTextBox.ReadOnly = True
        Me.RetirementFundCorrNumericTextBox.ShowNegativeColor = True
        Me.RetirementFundCorrNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        resources.ApplyResources(Me.RetirementFundDiffNumericTextBox, "RetirementFundDiffNumericTextBox")
        Me.RetirementFundDiffNumericTextBox.AllowNegatives = True
        Me.RetirementFundDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "RetirementFundDiff", True))
        Me.RetirementFundDiffNumericTextBox.DecimalPlaces = 2
        Me.RetirementFundDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.RetirementFundDiffNumericTextBox, resources.GetString("RetirementFundDiffNumericTextBox.Error"))
        Me.RetirementFundDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
