Partial Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmF499R2C_rev0911))
        '
        'F499R2W2CharitableNumericTextBox
        '
        Me.F499R2W2CharitableNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2CharitableNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.F499R2W2CharitableNumericTextBox.ReadOnly = True
        Me.F499R2W2CharitableNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2CharitableNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2SavingsFlagCheckBox
        '
        resources.ApplyResources(Me.F499R2W2SavingsFlagCheckBox, "F499R2W2SavingsFlagCheckBox")
        Me.F499R2W2SavingsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "SaveDuplicateFlag", True))
        Me.CEGerror.SetError(Me.F499R2W2SavingsFlagCheckBox, resources.GetString("F499R2W2SavingsFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.F499R2W2SavingsFlagCheckBox, CType(resources.GetObject("F499R2W2SavingsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2SavingsFlagCheckBox, CType(resources.GetObject("F499R2W2SavingsFlagCheckBox.IconPadding"), Integer))
        Me.F499R2W2SavingsFlagCheckBox.Name = "F499R2W2SavingsFlagCheckBox"
        Me.F499R2W2SavingsFlagCheckBox.UseVisualStyleBackColor = True
        '
        'F499R2W2SavingsNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2SavingsNumericTextBox, "F499R2W2SavingsNumericTextBox")
        Me.F499R2W2SavingsNumericTextBox.AllowNegatives = True
        Me.F499R2W2SavingsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SaveDuplicate", True))
        Me.F499R2W2SavingsNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2SavingsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2SavingsNumericTextBox, resources.GetString("F499R2W2SavingsNumericTextBox.Error"))
        Me.F499R2W2SavingsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2SavingsNumericTextBox, CType(resources.GetObject("F499R2W2SavingsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2SavingsNumericTextBox, CType(resources.GetObject("F499R2W2SavingsNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2SavingsNumericTextBox.Name = "F499R2W2SavingsNumericTextBox"
        Me.F499R2W2SavingsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2SavingsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.F499R2W2SavingsNumericTextBox.ReadOnly = True
        Me.F499R2W2SavingsNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2SavingsNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2HealthDiffNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2HealthDiffNumericTextBox, "F499R2W2HealthDiffNumericTextBox")
        Me.F499R2W2HealthDiffNumericTextBox.AllowNegatives = True
        Me.F499R2W2HealthDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "HealthCoverageDiff", True))
        Me.F499R2W2HealthDiffNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2HealthDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2HealthDiffNumericTextBox, resources.GetString("F499R2W2HealthDiffNumericTextBox.Error"))
        Me.F499R2W2HealthDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2HealthDiffNumericTextBox, CType(resources.GetObject("F499R2W2HealthDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2HealthDiffNumericTextBox, CType(resources.GetObject("F499R2W2HealthDiffNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2HealthDiffNumericTextBox.Name = "F499R2W2HealthDiffNumericTextBox"
        Me.F499R2W2HealthDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2HealthDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.F499R2W2HealthDiffNumericTextBox.ReadOnly = True
        Me.F499R2W2HealthDiffNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2HealthDiffNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'CostPensionAnnuityDiffNumericTextBox
        '
        resources.ApplyResources(Me.CostPensionAnnuityDiffNumericTextBox, "CostPensionAnnuityDiffNumericTextBox")
        Me.CostPensionAnnuityDiffNumericTextBox.AllowNegatives = True
        Me.CostPensionAnnuityDiffNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "CostPensionAnnuityDiff", True))
        Me.CostPensionAnnuityDiffNumericTextBox.DecimalPlaces = 2
        Me.CostPensionAnnuityDiffNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.CostPensionAnnuityDiffNumericTextBox, resources.GetString("CostPensionAnnuityDiffNumericTextBox.Error"))
        Me.CostPensionAnnuityDiffNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.CostPensionAnnuityDiffNumericTextBox, CType(resources.GetObject("CostPensionAnnuityDiffNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CostPensionAnnuityDiffNumericTextBox, CType(resources.GetObject("CostPensionAnnuityDiffNumericTextBox.IconPadding"), Integer))
        Me.CostPensionAnnuityDiffNumericTextBox.Name = "CostPensionAnnuityDiffNumericTextBox"
        Me.CostPensionAnnuityDiffNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CostPensionAnnuityDiffNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.CostPensionAnnuityDiffNumericTextBox.ReadOnly = True
        Me.CostPensionAnnuityDiffNumericTextBox.ShowNegativeColor = True
        Me.CostPensionAnnuityDiffNumericTextBox.TabStop = False
        Me.CostPensionAnnuityDiffNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'CostPensionAnnuityCorrNumericTextBox
        '
        resources.ApplyResources(Me.CostPensionAnnuityCorrNumericTextBox, "CostPensionAnnuityCorrNumericTextBox")
        Me.CostPensionAnnuityCorrNumericTextBox.AllowNegatives = False
        Me.CostPensionAnnuityCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "CostPensionAnnuityCorr", True))
        Me.CostPensionAnnuityCorrNumericTextBox.DecimalPlaces = 2
        Me.CostPensionAnnuityCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.CostPensionAnnuityCorrNumericTextBox, resources.GetString("CostPensionAnnuityCorrNumericTextBox.Error"))
        Me.CostPensionAnnuityCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.CostPensionAnnuityCorrNumericTextBox, CType(resources.GetObject("CostPensionAnnuityCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CostPensionAnnuityCorrNumericTextBox, CType(resources.GetObject("CostPensionAnnuityCorrNumericTextBox.IconPadding"), Integer))
        Me.CostPensionAnnuityCorrNumericTextBox.Name = "CostPensionAnnuityCorrNumericTextBox"
        Me.CostPensionAnnuityCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CostPensionAnnuityCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.CostPensionAnnuityCorrNumericTextBox.ReadOnly = True
        Me.CostPensionAnnuityCorrNumericTextBox.ShowNegativeColor = True
        Me.CostPensionAnnuityCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2HealthCorrNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2HealthCorrNumericTextBox, "F499R2W2HealthCorrNumericTextBox")
        Me.F499R2W2HealthCorrNumericTextBox.AllowNegatives = True
        Me.F499R2W2HealthCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "HealthCoverageCorr", True))
        Me.F499R2W2HealthCorrNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2HealthCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2HealthCorrNumericTextBox, resources.GetString("F499R2W2HealthCorrNumericTextBox.Error"))
        Me.F499R2W2HealthCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2HealthCorrNumericTextBox, CType(resources.GetObject("F499R2W2HealthCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2HealthCorrNumericTextBox, CType(resources.GetObject("F499R2W2HealthCorrNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2HealthCorrNumericTextBox.Name = "F499R2W2HealthCorrNumericTextBox"
        Me.F499R2W2HealthCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2HealthCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.F499R2W2HealthCorrNumericTextBox.ReadOnly = True
        Me.F499R2W2HealthCorrNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2HealthCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'CostPensionAnnuityFlagCheckBox
        '
        resources.ApplyResources(Me.CostPensionAnnuityFlagCheckBox, "CostPensionAnnuityFlagCheckBox")
        Me.CostPensionAnnuityFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "CostPensionAnnuityFlag", True))
        Me.CEGerror.SetError(Me.CostPensionAnnuityFlagCheckBox, resources.GetString("CostPensionAnnuityFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.CostPensionAnnuityFlagCheckBox, CType(resources.GetObject("CostPensionAnnuityFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CostPensionAnnuityFlagCheckBox, CType(resources.GetObject("CostPensionAnnuityFlagCheckBox.IconPadding"), Integer))
        Me.CostPensionAnnuityFlagCheckBox.Name = "CostPensionAnnuityFlagCheckBox"
        '
        'CostPensionAnnuityNumericTextBox
        '
        resources.ApplyResources(Me.CostPensionAnnuityNumericTextBox, "CostPensionAnnuityNumericTextBox")
        Me.CostPensionAnnuityNumericTextBox.AllowNegatives = False
        Me.CostPensionAnnuityNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "CostPensionAnnuity", True))
        Me.CostPensionAnnuityNumericTextBox.DecimalPlaces = 2
        Me.CostPensionAnnuityNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.CostPensionAnnuityNumericTextBox, resources.GetString("CostPensionAnnuityNumericTextBox.Error"))
        Me.CostPensionAnnuityNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.CostPensionAnnuityNumericTextBox, CType(resources.GetObject("CostPensionAnnuityNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.CostPensionAnnuityNumericTextBox, CType(resources.GetObject("CostPensionAnnuityNumericTextBox.IconPadding"), Integer))
        Me.CostPensionAnnuityNumericTextBox.Name = "CostPensionAnnuityNumericTextBox"
        Me.CostPensionAnnuityNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CostPensionAnnuityNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.CostPensionAnnuityNumericTextBox.ReadOnly = True
        Me.CostPensionAnnuityNumericTextBox.ShowNegativeColor = True
        Me.CostPensionAnnuityNumericTextBox.TabStop = False
        Me.CostPensionAnnuityNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F499R2W2HealthFlagCheckBox
        '
        resources.ApplyResources(Me.F499R2W2HealthFlagCheckBox, "F499R2W2HealthFlagCheckBox")
        Me.F499R2W2HealthFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "HealthCoverageFlag", True))
        Me.CEGerror.SetError(Me.F499R2W2HealthFlagCheckBox, resources.GetString("F499R2W2HealthFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.F499R2W2HealthFlagCheckBox, CType(resources.GetObject("F499R2W2HealthFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2HealthFlagCheckBox, CType(resources.GetObject("F499R2W2HealthFlagCheckBox.IconPadding"), Integer))
        Me.F499R2W2HealthFlagCheckBox.Name = "F499R2W2HealthFlagCheckBox"
        Me.F499R2W2HealthFlagCheckBox.UseVisualStyleBackColor = True
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.CEGerror.SetError(Me.Label30, resources.GetString("Label30.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label30, CType(resources.GetObject("Label30.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label30, CType(resources.GetObject("Label30.IconPadding"), Integer))
        Me.Label30.Name = "Label30"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.CEGerror.SetError(Me.Label5, resources.GetString("Label5.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label5, CType(resources.GetObject("Label5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label5, CType(resources.GetObject("Label5.IconPadding"), Integer))
        Me.Label5.Name = "Label5"
        '
        'F499R2W2HealthNumericTextBox
        '
        resources.ApplyResources(Me.F499R2W2HealthNumericTextBox, "F499R2W2HealthNumericTextBox")
        Me.F499R2W2HealthNumericTextBox.AllowNegatives = True
        Me.F499R2W2HealthNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "HealthCoverage", True))
        Me.F499R2W2HealthNumericTextBox.DecimalPlaces = 2
        Me.F499R2W2HealthNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.F499R2W2HealthNumericTextBox, resources.GetString("F499R2W2HealthNumericTextBox.Error"))
        Me.F499R2W2HealthNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.F499R2W2HealthNumericTextBox, CType(resources.GetObject("F499R2W2HealthNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.F499R2W2HealthNumericTextBox, CType(resources.GetObject("F499R2W2HealthNumericTextBox.IconPadding"), Integer))
        Me.F499R2W2HealthNumericTextBox.Name = "F499R2W2HealthNumericTextBox"
        Me.F499R2W2HealthNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F499R2W2HealthNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.F499R2W2HealthNumericTextBox.ReadOnly = True
        Me.F499R2W2HealthNumericTextBox.ShowNegativeColor = True
        Me.F499R2W2HealthNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.CEGerror.SetError(Me.Label6, resources.GetString("Label6.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label6, CType(resources.GetObject("Label6.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label6, CType(resources.GetObject("Label6.IconPadding"), Integer))
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.CEGerror.SetError(Me.Label7, resources.GetString("Label7.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label7, CType(resources.GetObject("Label7.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label7, CType(resources.GetObject("Label7.IconPadding"), Integer))
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.CEGerror.SetError(Me.Label8, resources.GetString("Label8.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label8, CType(resources.GetObject("Label8.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label8, CType(resources.GetObject("Label8.IconPadding"), Integer))
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.CEGerror.SetError(Me.Label9, resources.GetString("Label9.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label9, CType(resources.GetObject("Label9.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label9, CType(resources.GetObject("Label9.IconPadding"), Integer))
        Me.Label9.Name = "Label9"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.CEGerror.SetError(Me.Label25, resources.GetString("Label25.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label25, CType(resources.GetObject("Label25.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label25, CType(resources.GetObject("Label25.IconPadding"), Integer))
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.CEGerror.SetError(Me.Label24, resources.GetString("Label24.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label24, CType(resources.GetObject("Label24.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label24, CType(resources.GetObject("Label24.IconPadding"), Integer))
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.CEGerror.SetError(Me.Label23, resources.GetString("Label23.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label23, CType(resources.GetObject("Label23.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label23, CType(resources.GetObject("Label23.IconPadding"), Integer))
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.CEGerror.SetError(Me.Label22, resources.GetString("Label22.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label22, CType(resources.GetObject("Label22.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label22, CType(resources.GetObject("Label22.IconPadding"), Integer))
        Me.Label22.Name = "Label22"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.CEGerror.SetError(Me.Label20, resources.GetString("Label20.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label20, CType(resources.GetObject("Label20.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label20, CType(resources.GetObject("Label20.IconPadding"), Integer))
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.CEGerror.SetError(Me.Label21, resources.GetString("Label21.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label21, CType(resources.GetObject("Label21.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label21, CType(resources.GetObject("Label21.IconPadding"), Integer))
        Me.Label21.Name = "Label21"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.CEGerror.SetError(Me.Label19, resources.GetString("Label19.Error"))
        Me.CEGerror.SetIconAlignment(Me.Label19, CType(resources.GetObject("Label19.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.Label19, CType(resources.GetObject("Label19.IconPadding"), Integer))
        Me.Label19.Name = "Label19"
        '
        'UncMedTaxTipsNumericTextBox
        '
        resources.ApplyResources(Me.UncMedTaxTipsNumericTextBox, "UncMedTaxTipsNumericTextBox")
        Me.UncMedTaxTipsNumericTextBox.AllowNegatives = False
        Me.UncMedTaxTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "UncMedTaxTips", True))
        Me.UncMedTaxTipsNumericTextBox.DecimalPlaces = 2
        Me.UncMedTaxTipsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.UncMedTaxTipsNumericTextBox, resources.GetString("UncMedTaxTipsNumericTextBox.Error"))
        Me.UncMedTaxTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.UncMedTaxTipsNumericTextBox, CType(resources.GetObject("UncMedTaxTipsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncMedTaxTipsNumericTextBox, CType(resources.GetObject("UncMedTaxTipsNumericTextBox.IconPadding"), Integer))
        Me.UncMedTaxTipsNumericTextBox.Name = "UncMedTaxTipsNumericTextBox"
        Me.UncMedTaxTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.UncMedTaxTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.UncMedTaxTipsNumericTextBox.ReadOnly = True
        Me.UncMedTaxTipsNumericTextBox.ShowNegativeColor = True
        Me.UncMedTaxTipsNumericTextBox.TabStop = False
        Me.UncMedTaxTipsNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'UncSocSecTaxTipsNumericTextBox
        '
        resources.ApplyResources(Me.UncSocSecTaxTipsNumericTextBox, "UncSocSecTaxTipsNumericTextBox")
        Me.UncSocSecTaxTipsNumericTextBox.AllowNegatives = False
        Me.UncSocSecTaxTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "UncSocSecTaxTips", True))
        Me.UncSocSecTaxTipsNumericTextBox.DecimalPlaces = 2
        Me.UncSocSecTaxTipsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.UncSocSecTaxTipsNumericTextBox, resources.GetString("UncSocSecTaxTipsNumericTextBox.Error"))
        Me.UncSocSecTaxTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.UncSocSecTaxTipsNumericTextBox, CType(resources.GetObject("UncSocSecTaxTipsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncSocSecTaxTipsNumericTextBox, CType(resources.GetObject("UncSocSecTaxTipsNumericTextBox.IconPadding"), Integer))
        Me.UncSocSecTaxTipsNumericTextBox.Name = "UncSocSecTaxTipsNumericTextBox"
        Me.UncSocSecTaxTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.UncSocSecTaxTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.UncSocSecTaxTipsNumericTextBox.ReadOnly = True
        Me.UncSocSecTaxTipsNumericTextBox.ShowNegativeColor = True
        Me.UncSocSecTaxTipsNumericTextBox.TabStop = False
        Me.UncSocSecTaxTipsNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'SocSecTipsNumericTextBox
        '
        resources.ApplyResources(Me.SocSecTipsNumericTextBox, "SocSecTipsNumericTextBox")
        Me.SocSecTipsNumericTextBox.AllowNegatives = False
        Me.SocSecTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecTips", True))
        Me.SocSecTipsNumericTextBox.DecimalPlaces = 2
        Me.SocSecTipsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecTipsNumericTextBox, resources.GetString("SocSecTipsNumericTextBox.Error"))
        Me.SocSecTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecTipsNumericTextBox, CType(resources.GetObject("SocSecTipsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTipsNumericTextBox, CType(resources.GetObject("SocSecTipsNumericTextBox.IconPadding"), Integer))
        Me.SocSecTipsNumericTextBox.Name = "SocSecTipsNumericTextBox"
        Me.SocSecTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.SocSecTipsNumericTextBox.ReadOnly = True
        Me.SocSecTipsNumericTextBox.ShowNegativeColor = True
        Me.SocSecTipsNumericTextBox.TabStop = False
        Me.SocSecTipsNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'MedTaxWithheldNumericTextBox
        '
        resources.ApplyResources(Me.MedTaxWithheldNumericTextBox, "MedTaxWithheldNumericTextBox")
        Me.MedTaxWithheldNumericTextBox.AllowNegatives = False
        Me.MedTaxWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MedTaxWithheld", True))
        Me.MedTaxWithheldNumericTextBox.DecimalPlaces = 2
        Me.MedTaxWithheldNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.MedTaxWithheldNumericTextBox, resources.GetString("MedTaxWithheldNumericTextBox.Error"))
        Me.MedTaxWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.MedTaxWithheldNumericTextBox, CType(resources.GetObject("MedTaxWithheldNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedTaxWithheldNumericTextBox, CType(resources.GetObject("MedTaxWithheldNumericTextBox.IconPadding"), Integer))
        Me.MedTaxWithheldNumericTextBox.Name = "MedTaxWithheldNumericTextBox"
        Me.MedTaxWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.MedTaxWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.MedTaxWithheldNumericTextBox.ReadOnly = True
        Me.MedTaxWithheldNumericTextBox.ShowNegativeColor = True
        Me.MedTaxWithheldNumericTextBox.TabStop = False
        Me.MedTaxWithheldNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'MedWagesTipsNumericTextBox
        '
        resources.ApplyResources(Me.MedWagesTipsNumericTextBox, "MedWagesTipsNumericTextBox")
        Me.MedWagesTipsNumericTextBox.AllowNegatives = False
        Me.MedWagesTipsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MedWagesTips", True))
        Me.MedWagesTipsNumericTextBox.DecimalPlaces = 2
        Me.MedWagesTipsNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.MedWagesTipsNumericTextBox, resources.GetString("MedWagesTipsNumericTextBox.Error"))
        Me.MedWagesTipsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.MedWagesTipsNumericTextBox, CType(resources.GetObject("MedWagesTipsNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedWagesTipsNumericTextBox, CType(resources.GetObject("MedWagesTipsNumericTextBox.IconPadding"), Integer))
        Me.MedWagesTipsNumericTextBox.Name = "MedWagesTipsNumericTextBox"
        Me.MedWagesTipsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.MedWagesTipsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.MedWagesTipsNumericTextBox.ReadOnly = True
        Me.MedWagesTipsNumericTextBox.ShowNegativeColor = True
        Me.MedWagesTipsNumericTextBox.TabStop = False
        Me.MedWagesTipsNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'SocSecTaxWithheldNumericTextBox
        '
        resources.ApplyResources(Me.SocSecTaxWithheldNumericTextBox, "SocSecTaxWithheldNumericTextBox")
        Me.SocSecTaxWithheldNumericTextBox.AllowNegatives = False
        Me.SocSecTaxWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecTaxWithheld", True))
        Me.SocSecTaxWithheldNumericTextBox.DecimalPlaces = 2
        Me.SocSecTaxWithheldNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecTaxWithheldNumericTextBox, resources.GetString("SocSecTaxWithheldNumericTextBox.Error"))
        Me.SocSecTaxWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecTaxWithheldNumericTextBox, CType(resources.GetObject("SocSecTaxWithheldNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTaxWithheldNumericTextBox, CType(resources.GetObject("SocSecTaxWithheldNumericTextBox.IconPadding"), Integer))
        Me.SocSecTaxWithheldNumericTextBox.Name = "SocSecTaxWithheldNumericTextBox"
        Me.SocSecTaxWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecTaxWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.SocSecTaxWithheldNumericTextBox.ReadOnly = True
        Me.SocSecTaxWithheldNumericTextBox.ShowNegativeColor = True
        Me.SocSecTaxWithheldNumericTextBox.TabStop = False
        Me.SocSecTaxWithheldNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'SocSecWagesNumericTextBox
        '
        resources.ApplyResources(Me.SocSecWagesNumericTextBox, "SocSecWagesNumericTextBox")
        Me.SocSecWagesNumericTextBox.AllowNegatives = False
        Me.SocSecWagesNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecWages", True))
        Me.SocSecWagesNumericTextBox.DecimalPlaces = 2
        Me.SocSecWagesNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecWagesNumericTextBox, resources.GetString("SocSecWagesNumericTextBox.Error"))
        Me.SocSecWagesNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecWagesNumericTextBox, CType(resources.GetObject("SocSecWagesNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecWagesNumericTextBox, CType(resources.GetObject("SocSecWagesNumericTextBox.IconPadding"), Integer))
        Me.SocSecWagesNumericTextBox.Name = "SocSecWagesNumericTextBox"
        Me.SocSecWagesNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecWagesNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.SocSecWagesNumericTextBox.ReadOnly = True
        Me.SocSecWagesNumericTextBox.ShowNegativeColor = True
        Me.SocSecWagesNumericTextBox.TabStop = False
        Me.SocSecWagesNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'UncMedTaxTipsFlagCheckBox
        '
        resources.ApplyResources(Me.UncMedTaxTipsFlagCheckBox, "UncMedTaxTipsFlagCheckBox")
        Me.UncMedTaxTipsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "UncMedTaxTipsFlag", True))
        Me.CEGerror.SetError(Me.UncMedTaxTipsFlagCheckBox, resources.GetString("UncMedTaxTipsFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.UncMedTaxTipsFlagCheckBox, CType(resources.GetObject("UncMedTaxTipsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncMedTaxTipsFlagCheckBox, CType(resources.GetObject("UncMedTaxTipsFlagCheckBox.IconPadding"), Integer))
        Me.UncMedTaxTipsFlagCheckBox.Name = "UncMedTaxTipsFlagCheckBox"
        '
        'UncSocSecTaxTipsFlagCheckBox
        '
        resources.ApplyResources(Me.UncSocSecTaxTipsFlagCheckBox, "UncSocSecTaxTipsFlagCheckBox")
        Me.UncSocSecTaxTipsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "UncSocSecTaxTipsFlag", True))
        Me.CEGerror.SetError(Me.UncSocSecTaxTipsFlagCheckBox, resources.GetString("UncSocSecTaxTipsFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.UncSocSecTaxTipsFlagCheckBox, CType(resources.GetObject("UncSocSecTaxTipsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncSocSecTaxTipsFlagCheckBox, CType(resources.GetObject("UncSocSecTaxTipsFlagCheckBox.IconPadding"), Integer))
        Me.UncSocSecTaxTipsFlagCheckBox.Name = "UncSocSecTaxTipsFlagCheckBox"
        '
        'SocSecTipsFlagCheckBox
        '
        resources.ApplyResources(Me.SocSecTipsFlagCheckBox, "SocSecTipsFlagCheckBox")
        Me.SocSecTipsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "SocSecTipsFlag", True))
        Me.CEGerror.SetError(Me.SocSecTipsFlagCheckBox, resources.GetString("SocSecTipsFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.SocSecTipsFlagCheckBox, CType(resources.GetObject("SocSecTipsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTipsFlagCheckBox, CType(resources.GetObject("SocSecTipsFlagCheckBox.IconPadding"), Integer))
        Me.SocSecTipsFlagCheckBox.Name = "SocSecTipsFlagCheckBox"
        '
        'MedTaxWithheldFlagCheckBox
        '
        resources.ApplyResources(Me.MedTaxWithheldFlagCheckBox, "MedTaxWithheldFlagCheckBox")
        Me.MedTaxWithheldFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "MedTaxWithheldFlag", True))
        Me.CEGerror.SetError(Me.MedTaxWithheldFlagCheckBox, resources.GetString("MedTaxWithheldFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.MedTaxWithheldFlagCheckBox, CType(resources.GetObject("MedTaxWithheldFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedTaxWithheldFlagCheckBox, CType(resources.GetObject("MedTaxWithheldFlagCheckBox.IconPadding"), Integer))
        Me.MedTaxWithheldFlagCheckBox.Name = "MedTaxWithheldFlagCheckBox"
        '
        'MedWagesTipsFlagCheckBox
        '
        resources.ApplyResources(Me.MedWagesTipsFlagCheckBox, "MedWagesTipsFlagCheckBox")
        Me.MedWagesTipsFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "MedWagesTipsFlag", True))
        Me.CEGerror.SetError(Me.MedWagesTipsFlagCheckBox, resources.GetString("MedWagesTipsFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.MedWagesTipsFlagCheckBox, CType(resources.GetObject("MedWagesTipsFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedWagesTipsFlagCheckBox, CType(resources.GetObject("MedWagesTipsFlagCheckBox.IconPadding"), Integer))
        Me.MedWagesTipsFlagCheckBox.Name = "MedWagesTipsFlagCheckBox"
        '
        'SocSecTaxWithheldFlagCheckBox
        '
        resources.ApplyResources(Me.SocSecTaxWithheldFlagCheckBox, "SocSecTaxWithheldFlagCheckBox")
        Me.SocSecTaxWithheldFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "SocSecTaxWithheldFlag", True))
        Me.CEGerror.SetError(Me.SocSecTaxWithheldFlagCheckBox, resources.GetString("SocSecTaxWithheldFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.SocSecTaxWithheldFlagCheckBox, CType(resources.GetObject("SocSecTaxWithheldFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTaxWithheldFlagCheckBox, CType(resources.GetObject("SocSecTaxWithheldFlagCheckBox.IconPadding"), Integer))
        Me.SocSecTaxWithheldFlagCheckBox.Name = "SocSecTaxWithheldFlagCheckBox"
        '
        'SocSecWagesFlagCheckBox
        '
        resources.ApplyResources(Me.SocSecWagesFlagCheckBox, "SocSecWagesFlagCheckBox")
        Me.SocSecWagesFlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF499R2cW2cBindingSource, "SocSecWagesFlag", True))
        Me.CEGerror.SetError(Me.SocSecWagesFlagCheckBox, resources.GetString("SocSecWagesFlagCheckBox.Error"))
        Me.CEGerror.SetIconAlignment(Me.SocSecWagesFlagCheckBox, CType(resources.GetObject("SocSecWagesFlagCheckBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecWagesFlagCheckBox, CType(resources.GetObject("SocSecWagesFlagCheckBox.IconPadding"), Integer))
        Me.SocSecWagesFlagCheckBox.Name = "SocSecWagesFlagCheckBox"
        '
        'UncMedTaxTipsCorrNumericTextBox
        '
        resources.ApplyResources(Me.UncMedTaxTipsCorrNumericTextBox, "UncMedTaxTipsCorrNumericTextBox")
        Me.UncMedTaxTipsCorrNumericTextBox.AllowNegatives = False
        Me.UncMedTaxTipsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "UncMedTaxTipsCorr", True))
        Me.UncMedTaxTipsCorrNumericTextBox.DecimalPlaces = 2
        Me.UncMedTaxTipsCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.UncMedTaxTipsCorrNumericTextBox, resources.GetString("UncMedTaxTipsCorrNumericTextBox.Error"))
        Me.UncMedTaxTipsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.UncMedTaxTipsCorrNumericTextBox, CType(resources.GetObject("UncMedTaxTipsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncMedTaxTipsCorrNumericTextBox, CType(resources.GetObject("UncMedTaxTipsCorrNumericTextBox.IconPadding"), Integer))
        Me.UncMedTaxTipsCorrNumericTextBox.Name = "UncMedTaxTipsCorrNumericTextBox"
        Me.UncMedTaxTipsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.UncMedTaxTipsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.UncMedTaxTipsCorrNumericTextBox.ReadOnly = True
        Me.UncMedTaxTipsCorrNumericTextBox.ShowNegativeColor = True
        Me.UncMedTaxTipsCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'UncSocSecTaxTipsCorrNumericTextBox
        '
        resources.ApplyResources(Me.UncSocSecTaxTipsCorrNumericTextBox, "UncSocSecTaxTipsCorrNumericTextBox")
        Me.UncSocSecTaxTipsCorrNumericTextBox.AllowNegatives = False
        Me.UncSocSecTaxTipsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "UncSocSecTaxTipsCorr", True))
        Me.UncSocSecTaxTipsCorrNumericTextBox.DecimalPlaces = 2
        Me.UncSocSecTaxTipsCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.UncSocSecTaxTipsCorrNumericTextBox, resources.GetString("UncSocSecTaxTipsCorrNumericTextBox.Error"))
        Me.UncSocSecTaxTipsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.UncSocSecTaxTipsCorrNumericTextBox, CType(resources.GetObject("UncSocSecTaxTipsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.UncSocSecTaxTipsCorrNumericTextBox, CType(resources.GetObject("UncSocSecTaxTipsCorrNumericTextBox.IconPadding"), Integer))
        Me.UncSocSecTaxTipsCorrNumericTextBox.Name = "UncSocSecTaxTipsCorrNumericTextBox"
        Me.UncSocSecTaxTipsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.UncSocSecTaxTipsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.UncSocSecTaxTipsCorrNumericTextBox.ReadOnly = True
        Me.UncSocSecTaxTipsCorrNumericTextBox.ShowNegativeColor = True
        Me.UncSocSecTaxTipsCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'SocSecTipsCorrNumericTextBox
        '
        resources.ApplyResources(Me.SocSecTipsCorrNumericTextBox, "SocSecTipsCorrNumericTextBox")
        Me.SocSecTipsCorrNumericTextBox.AllowNegatives = False
        Me.SocSecTipsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecTipsCorr", True))
        Me.SocSecTipsCorrNumericTextBox.DecimalPlaces = 2
        Me.SocSecTipsCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecTipsCorrNumericTextBox, resources.GetString("SocSecTipsCorrNumericTextBox.Error"))
        Me.SocSecTipsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecTipsCorrNumericTextBox, CType(resources.GetObject("SocSecTipsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTipsCorrNumericTextBox, CType(resources.GetObject("SocSecTipsCorrNumericTextBox.IconPadding"), Integer))
        Me.SocSecTipsCorrNumericTextBox.Name = "SocSecTipsCorrNumericTextBox"
        Me.SocSecTipsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecTipsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.SocSecTipsCorrNumericTextBox.ReadOnly = True
        Me.SocSecTipsCorrNumericTextBox.ShowNegativeColor = True
        Me.SocSecTipsCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'MedTaxWithheldCorrNumericTextBox
        '
        resources.ApplyResources(Me.MedTaxWithheldCorrNumericTextBox, "MedTaxWithheldCorrNumericTextBox")
        Me.MedTaxWithheldCorrNumericTextBox.AllowNegatives = False
        Me.MedTaxWithheldCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MedTaxWithheldCorr", True))
        Me.MedTaxWithheldCorrNumericTextBox.DecimalPlaces = 2
        Me.MedTaxWithheldCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.MedTaxWithheldCorrNumericTextBox, resources.GetString("MedTaxWithheldCorrNumericTextBox.Error"))
        Me.MedTaxWithheldCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.MedTaxWithheldCorrNumericTextBox, CType(resources.GetObject("MedTaxWithheldCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedTaxWithheldCorrNumericTextBox, CType(resources.GetObject("MedTaxWithheldCorrNumericTextBox.IconPadding"), Integer))
        Me.MedTaxWithheldCorrNumericTextBox.Name = "MedTaxWithheldCorrNumericTextBox"
        Me.MedTaxWithheldCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.MedTaxWithheldCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.MedTaxWithheldCorrNumericTextBox.ReadOnly = True
        Me.MedTaxWithheldCorrNumericTextBox.ShowNegativeColor = True
        Me.MedTaxWithheldCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'MedWagesTipsCorrNumericTextBox
        '
        resources.ApplyResources(Me.MedWagesTipsCorrNumericTextBox, "MedWagesTipsCorrNumericTextBox")
        Me.MedWagesTipsCorrNumericTextBox.AllowNegatives = False
        Me.MedWagesTipsCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "MedWagesTipsCorr", True))
        Me.MedWagesTipsCorrNumericTextBox.DecimalPlaces = 2
        Me.MedWagesTipsCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.MedWagesTipsCorrNumericTextBox, resources.GetString("MedWagesTipsCorrNumericTextBox.Error"))
        Me.MedWagesTipsCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.MedWagesTipsCorrNumericTextBox, CType(resources.GetObject("MedWagesTipsCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.MedWagesTipsCorrNumericTextBox, CType(resources.GetObject("MedWagesTipsCorrNumericTextBox.IconPadding"), Integer))
        Me.MedWagesTipsCorrNumericTextBox.Name = "MedWagesTipsCorrNumericTextBox"
        Me.MedWagesTipsCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.MedWagesTipsCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.MedWagesTipsCorrNumericTextBox.ReadOnly = True
        Me.MedWagesTipsCorrNumericTextBox.ShowNegativeColor = True
        Me.MedWagesTipsCorrNumericTextBox.Value = New System.Decimal(New Integer() {0, 0, 0, 131072})
        '
        'SocSecTaxWithheldCorrNumericTextBox
        '
        resources.ApplyResources(Me.SocSecTaxWithheldCorrNumericTextBox, "SocSecTaxWithheldCorrNumericTextBox")
        Me.SocSecTaxWithheldCorrNumericTextBox.AllowNegatives = False
        Me.SocSecTaxWithheldCorrNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF499R2cW2cBindingSource, "SocSecTaxWithheldCorr", True))
        Me.SocSecTaxWithheldCorrNumericTextBox.DecimalPlaces = 2
        Me.SocSecTaxWithheldCorrNumericTextBox.DisplayAllDecimals = True
        Me.CEGerror.SetError(Me.SocSecTaxWithheldCorrNumericTextBox, resources.GetString("SocSecTaxWithheldCorrNumericTextBox.Error"))
        Me.SocSecTaxWithheldCorrNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CEGerror.SetIconAlignment(Me.SocSecTaxWithheldCorrNumericTextBox, CType(resources.GetObject("SocSecTaxWithheldCorrNumericTextBox.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.CEGerror.SetIconPadding(Me.SocSecTaxWithheldCorrNumericTextBox, CType(resources.GetObject("SocSecTaxWithheldCorrNumericTextBox.IconPadding"), Integer))
        Me.SocSecTaxWithheldCorrNumericTextBox.Name = "SocSecTaxWithheldCorrNumericTextBox"
        Me.SocSecTaxWithheldCorrNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.SocSecTaxWithheldCorrNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.NONE
        Me.SocSecTaxWithheldCorrNumericTextBox.ReadOnly = True
        Me.SocSecTaxWithheldCorrNumericTextBox.ShowNegativeColor = True
    End Sub

End Class
