<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportMatchEmployees
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DsImport = New GarmeVel.dsImport()
        Me.PayeeInformationLayoutDataGridView = New System.Windows.Forms.DataGridView()
        Me.ReplaceOrIgnore = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MiddleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastFatherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastMotherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocialSecurityNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZipCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatePenStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostPensionAnnuityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WagesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllowancesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommissionsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReimbursedExpensesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxWithheldDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RetirementFundDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContCODAPlansDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalActNo324DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocSecWagesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocSecTaxWithheldDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedWagesTipsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MedTaxWithheldDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocSecTipsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UncSocSecTaxTipsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UncMedTaxTipsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F499R2W2ImportLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnReplaceAll = New System.Windows.Forms.Button()
        Me.btnIgnoreAll = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayeeInformationLayoutDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F499R2W2ImportLayoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsImport
        '
        Me.DsImport.DataSetName = "dsImport"
        Me.DsImport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PayeeInformationLayoutDataGridView
        '
        Me.PayeeInformationLayoutDataGridView.AllowUserToAddRows = False
        Me.PayeeInformationLayoutDataGridView.AllowUserToDeleteRows = False
        Me.PayeeInformationLayoutDataGridView.AutoGenerateColumns = False
        Me.PayeeInformationLayoutDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReplaceOrIgnore, Me.FirstNameDataGridViewTextBoxColumn, Me.MiddleNameDataGridViewTextBoxColumn, Me.LastFatherDataGridViewTextBoxColumn, Me.LastMotherDataGridViewTextBoxColumn, Me.SocialSecurityNoDataGridViewTextBoxColumn, Me.Address1DataGridViewTextBoxColumn, Me.Address2DataGridViewTextBoxColumn, Me.CityDataGridViewTextBoxColumn, Me.StateDataGridViewTextBoxColumn, Me.ZipCodeDataGridViewTextBoxColumn, Me.DatePenStartDataGridViewTextBoxColumn, Me.CostPensionAnnuityDataGridViewTextBoxColumn, Me.WagesDataGridViewTextBoxColumn, Me.AllowancesDataGridViewTextBoxColumn, Me.CommissionsDataGridViewTextBoxColumn, Me.TipsDataGridViewTextBoxColumn, Me.ReimbursedExpensesDataGridViewTextBoxColumn, Me.TaxWithheldDataGridViewTextBoxColumn, Me.RetirementFundDataGridViewTextBoxColumn, Me.ContCODAPlansDataGridViewTextBoxColumn, Me.SalActNo324DataGridViewTextBoxColumn, Me.SocSecWagesDataGridViewTextBoxColumn, Me.SocSecTaxWithheldDataGridViewTextBoxColumn, Me.MedWagesTipsDataGridViewTextBoxColumn, Me.MedTaxWithheldDataGridViewTextBoxColumn, Me.SocSecTipsDataGridViewTextBoxColumn, Me.UncSocSecTaxTipsDataGridViewTextBoxColumn, Me.UncMedTaxTipsDataGridViewTextBoxColumn, Me.GroupCodeDataGridViewTextBoxColumn})
        Me.PayeeInformationLayoutDataGridView.DataSource = Me.F499R2W2ImportLayoutBindingSource
        Me.PayeeInformationLayoutDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PayeeInformationLayoutDataGridView.Name = "PayeeInformationLayoutDataGridView"
        Me.PayeeInformationLayoutDataGridView.RowHeadersVisible = False
        Me.PayeeInformationLayoutDataGridView.Size = New System.Drawing.Size(419, 244)
        Me.PayeeInformationLayoutDataGridView.TabIndex = 1
        '
        'ReplaceOrIgnore
        '
        Me.ReplaceOrIgnore.HeaderText = "Action"
        Me.ReplaceOrIgnore.Items.AddRange(New Object() {"Replace", "Ignore"})
        Me.ReplaceOrIgnore.Name = "ReplaceOrIgnore"
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        '
        'MiddleNameDataGridViewTextBoxColumn
        '
        Me.MiddleNameDataGridViewTextBoxColumn.DataPropertyName = "MiddleName"
        Me.MiddleNameDataGridViewTextBoxColumn.HeaderText = "MiddleName"
        Me.MiddleNameDataGridViewTextBoxColumn.Name = "MiddleNameDataGridViewTextBoxColumn"
        '
        'LastFatherDataGridViewTextBoxColumn
        '
        Me.LastFatherDataGridViewTextBoxColumn.DataPropertyName = "LastFather"
        Me.LastFatherDataGridViewTextBoxColumn.HeaderText = "LastFather"
        Me.LastFatherDataGridViewTextBoxColumn.Name = "LastFatherDataGridViewTextBoxColumn"
        '
        'LastMotherDataGridViewTextBoxColumn
        '
        Me.LastMotherDataGridViewTextBoxColumn.DataPropertyName = "LastMother"
        Me.LastMotherDataGridViewTextBoxColumn.HeaderText = "LastMother"
        Me.LastMotherDataGridViewTextBoxColumn.Name = "LastMotherDataGridViewTextBoxColumn"
        '
        'SocialSecurityNoDataGridViewTextBoxColumn
        '
        Me.SocialSecurityNoDataGridViewTextBoxColumn.DataPropertyName = "SocialSecurityNo"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.HeaderText = "SocialSecurityNo"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.Name = "SocialSecurityNoDataGridViewTextBoxColumn"
        '
        'Address1DataGridViewTextBoxColumn
        '
        Me.Address1DataGridViewTextBoxColumn.DataPropertyName = "Address1"
        Me.Address1DataGridViewTextBoxColumn.HeaderText = "Address1"
        Me.Address1DataGridViewTextBoxColumn.Name = "Address1DataGridViewTextBoxColumn"
        '
        'Address2DataGridViewTextBoxColumn
        '
        Me.Address2DataGridViewTextBoxColumn.DataPropertyName = "Address2"
        Me.Address2DataGridViewTextBoxColumn.HeaderText = "Address2"
        Me.Address2DataGridViewTextBoxColumn.Name = "Address2DataGridViewTextBoxColumn"
        '
        'CityDataGridViewTextBoxColumn
        '
        Me.CityDataGridViewTextBoxColumn.DataPropertyName = "City"
        Me.CityDataGridViewTextBoxColumn.HeaderText = "City"
        Me.CityDataGridViewTextBoxColumn.Name = "CityDataGridViewTextBoxColumn"
        '
        'StateDataGridViewTextBoxColumn
        '
        Me.StateDataGridViewTextBoxColumn.DataPropertyName = "State"
        Me.StateDataGridViewTextBoxColumn.HeaderText = "State"
        Me.StateDataGridViewTextBoxColumn.Name = "StateDataGridViewTextBoxColumn"
        '
        'ZipCodeDataGridViewTextBoxColumn
        '
        Me.ZipCodeDataGridViewTextBoxColumn.DataPropertyName = "ZipCode"
        Me.ZipCodeDataGridViewTextBoxColumn.HeaderText = "ZipCode"
        Me.ZipCodeDataGridViewTextBoxColumn.Name = "ZipCodeDataGridViewTextBoxColumn"
        '
        'DatePenStartDataGridViewTextBoxColumn
        '
        Me.DatePenStartDataGridViewTextBoxColumn.DataPropertyName = "DatePenStart"
        Me.DatePenStartDataGridViewTextBoxColumn.HeaderText = "DatePenStart"
        Me.DatePenStartDataGridViewTextBoxColumn.Name = "DatePenStartDataGridViewTextBoxColumn"
        '
        'CostPensionAnnuityDataGridViewTextBoxColumn
        '
        Me.CostPensionAnnuityDataGridViewTextBoxColumn.DataPropertyName = "CostPensionAnnuity"
        Me.CostPensionAnnuityDataGridViewTextBoxColumn.HeaderText = "CostPensionAnnuity"
        Me.CostPensionAnnuityDataGridViewTextBoxColumn.Name = "CostPensionAnnuityDataGridViewTextBoxColumn"
        '
        'WagesDataGridViewTextBoxColumn
        '
        Me.WagesDataGridViewTextBoxColumn.DataPropertyName = "Wages"
        Me.WagesDataGridViewTextBoxColumn.HeaderText = "Wages"
        Me.WagesDataGridViewTextBoxColumn.Name = "WagesDataGridViewTextBoxColumn"
        '
        'AllowancesDataGridViewTextBoxColumn
        '
        Me.AllowancesDataGridViewTextBoxColumn.DataPropertyName = "Allowances"
        Me.AllowancesDataGridViewTextBoxColumn.HeaderText = "Allowances"
        Me.AllowancesDataGridViewTextBoxColumn.Name = "AllowancesDataGridViewTextBoxColumn"
        '
        'CommissionsDataGridViewTextBoxColumn
        '
        Me.CommissionsDataGridViewTextBoxColumn.DataPropertyName = "Commissions"
        Me.CommissionsDataGridViewTextBoxColumn.HeaderText = "Commissions"
        Me.CommissionsDataGridViewTextBoxColumn.Name = "CommissionsDataGridViewTextBoxColumn"
        '
        'TipsDataGridViewTextBoxColumn
        '
        Me.TipsDataGridViewTextBoxColumn.DataPropertyName = "Tips"
        Me.TipsDataGridViewTextBoxColumn.HeaderText = "Tips"
        Me.TipsDataGridViewTextBoxColumn.Name = "TipsDataGridViewTextBoxColumn"
        '
        'ReimbursedExpensesDataGridViewTextBoxColumn
        '
        Me.ReimbursedExpensesDataGridViewTextBoxColumn.DataPropertyName = "ReimbursedExpenses"
        Me.ReimbursedExpensesDataGridViewTextBoxColumn.HeaderText = "ReimbursedExpenses"
        Me.ReimbursedExpensesDataGridViewTextBoxColumn.Name = "ReimbursedExpensesDataGridViewTextBoxColumn"
        '
        'TaxWithheldDataGridViewTextBoxColumn
        '
        Me.TaxWithheldDataGridViewTextBoxColumn.DataPropertyName = "TaxWithheld"
        Me.TaxWithheldDataGridViewTextBoxColumn.HeaderText = "TaxWithheld"
        Me.TaxWithheldDataGridViewTextBoxColumn.Name = "TaxWithheldDataGridViewTextBoxColumn"
        '
        'RetirementFundDataGridViewTextBoxColumn
        '
        Me.RetirementFundDataGridViewTextBoxColumn.DataPropertyName = "RetirementFund"
        Me.RetirementFundDataGridViewTextBoxColumn.HeaderText = "RetirementFund"
        Me.RetirementFundDataGridViewTextBoxColumn.Name = "RetirementFundDataGridViewTextBoxColumn"
        '
        'ContCODAPlansDataGridViewTextBoxColumn
        '
        Me.ContCODAPlansDataGridViewTextBoxColumn.DataPropertyName = "ContCODAPlans"
        Me.ContCODAPlansDataGridViewTextBoxColumn.HeaderText = "ContCODAPlans"
        Me.ContCODAPlansDataGridViewTextBoxColumn.Name = "ContCODAPlansDataGridViewTextBoxColumn"
        '
        'SalActNo324DataGridViewTextBoxColumn
        '
        Me.SalActNo324DataGridViewTextBoxColumn.DataPropertyName = "SalActNo324"
        Me.SalActNo324DataGridViewTextBoxColumn.HeaderText = "SalActNo324"
        Me.SalActNo324DataGridViewTextBoxColumn.Name = "SalActNo324DataGridViewTextBoxColumn"
        '
        'SocSecWagesDataGridViewTextBoxColumn
        '
        Me.SocSecWagesDataGridViewTextBoxColumn.DataPropertyName = "SocSecWages"
        Me.SocSecWagesDataGridViewTextBoxColumn.HeaderText = "SocSecWages"
        Me.SocSecWagesDataGridViewTextBoxColumn.Name = "SocSecWagesDataGridViewTextBoxColumn"
        '
        'SocSecTaxWithheldDataGridViewTextBoxColumn
        '
        Me.SocSecTaxWithheldDataGridViewTextBoxColumn.DataPropertyName = "SocSecTaxWithheld"
        Me.SocSecTaxWithheldDataGridViewTextBoxColumn.HeaderText = "SocSecTaxWithheld"
        Me.SocSecTaxWithheldDataGridViewTextBoxColumn.Name = "SocSecTaxWithheldDataGridViewTextBoxColumn"
        '
        'MedWagesTipsDataGridViewTextBoxColumn
        '
        Me.MedWagesTipsDataGridViewTextBoxColumn.DataPropertyName = "MedWagesTips"
        Me.MedWagesTipsDataGridViewTextBoxColumn.HeaderText = "MedWagesTips"
        Me.MedWagesTipsDataGridViewTextBoxColumn.Name = "MedWagesTipsDataGridViewTextBoxColumn"
        '
        'MedTaxWithheldDataGridViewTextBoxColumn
        '
        Me.MedTaxWithheldDataGridViewTextBoxColumn.DataPropertyName = "MedTaxWithheld"
        Me.MedTaxWithheldDataGridViewTextBoxColumn.HeaderText = "MedTaxWithheld"
        Me.MedTaxWithheldDataGridViewTextBoxColumn.Name = "MedTaxWithheldDataGridViewTextBoxColumn"
        '
        'SocSecTipsDataGridViewTextBoxColumn
        '
        Me.SocSecTipsDataGridViewTextBoxColumn.DataPropertyName = "SocSecTips"
        Me.SocSecTipsDataGridViewTextBoxColumn.HeaderText = "SocSecTips"
        Me.SocSecTipsDataGridViewTextBoxColumn.Name = "SocSecTipsDataGridViewTextBoxColumn"
        '
        'UncSocSecTaxTipsDataGridViewTextBoxColumn
        '
        Me.UncSocSecTaxTipsDataGridViewTextBoxColumn.DataPropertyName = "UncSocSecTaxTips"
        Me.UncSocSecTaxTipsDataGridViewTextBoxColumn.HeaderText = "UncSocSecTaxTips"
        Me.UncSocSecTaxTipsDataGridViewTextBoxColumn.Name = "UncSocSecTaxTipsDataGridViewTextBoxColumn"
        '
        'UncMedTaxTipsDataGridViewTextBoxColumn
        '
        Me.UncMedTaxTipsDataGridViewTextBoxColumn.DataPropertyName = "UncMedTaxTips"
        Me.UncMedTaxTipsDataGridViewTextBoxColumn.HeaderText = "UncMedTaxTips"
        Me.UncMedTaxTipsDataGridViewTextBoxColumn.Name = "UncMedTaxTipsDataGridViewTextBoxColumn"
        '
        'GroupCodeDataGridViewTextBoxColumn
        '
        Me.GroupCodeDataGridViewTextBoxColumn.DataPropertyName = "GroupCode"
        Me.GroupCodeDataGridViewTextBoxColumn.HeaderText = "GroupCode"
        Me.GroupCodeDataGridViewTextBoxColumn.Name = "GroupCodeDataGridViewTextBoxColumn"
        '
        'F499R2W2ImportLayoutBindingSource
        '
        Me.F499R2W2ImportLayoutBindingSource.DataMember = "F499R2W2ImportLayout"
        Me.F499R2W2ImportLayoutBindingSource.DataSource = Me.DsImport
        '
        'btnReplaceAll
        '
        Me.btnReplaceAll.Location = New System.Drawing.Point(12, 262)
        Me.btnReplaceAll.Name = "btnReplaceAll"
        Me.btnReplaceAll.Size = New System.Drawing.Size(75, 23)
        Me.btnReplaceAll.TabIndex = 2
        Me.btnReplaceAll.Text = "Replace All"
        Me.btnReplaceAll.UseVisualStyleBackColor = True
        '
        'btnIgnoreAll
        '
        Me.btnIgnoreAll.Location = New System.Drawing.Point(93, 262)
        Me.btnIgnoreAll.Name = "btnIgnoreAll"
        Me.btnIgnoreAll.Size = New System.Drawing.Size(75, 23)
        Me.btnIgnoreAll.TabIndex = 3
        Me.btnIgnoreAll.Text = "Ignore All"
        Me.btnIgnoreAll.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(356, 262)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(75, 23)
        Me.btnContinue.TabIndex = 4
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'frmImportMatchEmployees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 293)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnIgnoreAll)
        Me.Controls.Add(Me.btnReplaceAll)
        Me.Controls.Add(Me.PayeeInformationLayoutDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportMatchEmployees"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Existing Form List"
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayeeInformationLayoutDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F499R2W2ImportLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsImport As GarmeVel.dsImport
    Friend WithEvents PayeeInformationLayoutDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnReplaceAll As System.Windows.Forms.Button
    Friend WithEvents btnIgnoreAll As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents ReplaceOrIgnore As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ProviderNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProviderNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProviderSSNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ImportLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastFatherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastMotherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SocialSecurityNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZipCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatePenStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostPensionAnnuityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WagesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllowancesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommissionsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReimbursedExpensesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxWithheldDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RetirementFundDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContCODAPlansDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalActNo324DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SocSecWagesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SocSecTaxWithheldDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedWagesTipsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MedTaxWithheldDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SocSecTipsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UncSocSecTaxTipsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UncMedTaxTipsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
