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
        Me.F4807CImportLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnReplaceAll = New System.Windows.Forms.Button()
        Me.btnIgnoreAll = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.ReplaceOrIgnore = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SocialSecurityNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeAddress1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeAddress2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeCity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeZipCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankAccountNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeOfPlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxWithLump12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid7istributionRetirement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxWithRolloverRetirement = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxWithNonresidentDistribution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid9ributed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid14Aribution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid14Bribution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid14Cretion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DistributionCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayeeInformationLayoutDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F4807CImportLayoutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PayeeInformationLayoutDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReplaceOrIgnore, Me.SocialSecurityNoDataGridViewTextBoxColumn, Me.NameCol, Me.PayeeAddress1, Me.PayeeAddress2, Me.PayeeCity, Me.PayeeState, Me.PayeeZipCode, Me.BankAccountNumber, Me.TypeOfPlan, Me.Paid1, Me.Paid2, Me.Paid3, Me.TaxWithLump12, Me.Paid7istributionRetirement, Me.TaxWithRolloverRetirement, Me.TaxWithNonresidentDistribution, Me.Paid9ributed, Me.Paid10, Me.Paid11, Me.Paid12, Me.Paid13, Me.Paid14Aribution, Me.Paid14Bribution, Me.Paid14Cretion, Me.DistributionCode})
        Me.PayeeInformationLayoutDataGridView.DataSource = Me.F4807CImportLayoutBindingSource
        Me.PayeeInformationLayoutDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.PayeeInformationLayoutDataGridView.Name = "PayeeInformationLayoutDataGridView"
        Me.PayeeInformationLayoutDataGridView.RowHeadersVisible = False
        Me.PayeeInformationLayoutDataGridView.Size = New System.Drawing.Size(419, 244)
        Me.PayeeInformationLayoutDataGridView.TabIndex = 1
        '
        'F4807CImportLayoutBindingSource
        '
        Me.F4807CImportLayoutBindingSource.DataMember = "F4807CImportLayout"
        Me.F4807CImportLayoutBindingSource.DataSource = Me.DsImport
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
        'ReplaceOrIgnore
        '
        Me.ReplaceOrIgnore.HeaderText = "Action"
        Me.ReplaceOrIgnore.Items.AddRange(New Object() {"Replace", "Ignore"})
        Me.ReplaceOrIgnore.Name = "ReplaceOrIgnore"
        '
        'SocialSecurityNoDataGridViewTextBoxColumn
        '
        Me.SocialSecurityNoDataGridViewTextBoxColumn.DataPropertyName = "SocialSecurityNo"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.HeaderText = "SocialSecurityNo"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.Name = "SocialSecurityNoDataGridViewTextBoxColumn"
        '
        'NameCol
        '
        Me.NameCol.DataPropertyName = "Name"
        Me.NameCol.HeaderText = "Name"
        Me.NameCol.Name = "NameCol"
        '
        'PayeeAddress1
        '
        Me.PayeeAddress1.DataPropertyName = "PayeeAddress1"
        Me.PayeeAddress1.HeaderText = "PayeeAddress1"
        Me.PayeeAddress1.Name = "PayeeAddress1"
        '
        'PayeeAddress2
        '
        Me.PayeeAddress2.DataPropertyName = "PayeeAddress2"
        Me.PayeeAddress2.HeaderText = "PayeeAddress2"
        Me.PayeeAddress2.Name = "PayeeAddress2"
        '
        'PayeeCity
        '
        Me.PayeeCity.DataPropertyName = "PayeeCity"
        Me.PayeeCity.HeaderText = "PayeeCity"
        Me.PayeeCity.Name = "PayeeCity"
        '
        'PayeeState
        '
        Me.PayeeState.DataPropertyName = "PayeeState"
        Me.PayeeState.HeaderText = "PayeeState"
        Me.PayeeState.Name = "PayeeState"
        '
        'PayeeZipCode
        '
        Me.PayeeZipCode.DataPropertyName = "PayeeZipCode"
        Me.PayeeZipCode.HeaderText = "PayeeZipCode"
        Me.PayeeZipCode.Name = "PayeeZipCode"
        '
        'BankAccountNumber
        '
        Me.BankAccountNumber.DataPropertyName = "BankAccountNumber"
        Me.BankAccountNumber.HeaderText = "BankAccountNumber"
        Me.BankAccountNumber.Name = "BankAccountNumber"
        '
        'TypeOfPlan
        '
        Me.TypeOfPlan.DataPropertyName = "TypeOfPlan"
        Me.TypeOfPlan.HeaderText = "TypeOfPlan"
        Me.TypeOfPlan.Name = "TypeOfPlan"
        '
        'Paid1
        '
        Me.Paid1.DataPropertyName = "Paid1"
        Me.Paid1.HeaderText = "Paid1"
        Me.Paid1.Name = "Paid1"
        '
        'Paid2
        '
        Me.Paid2.DataPropertyName = "Paid2"
        Me.Paid2.HeaderText = "Paid2"
        Me.Paid2.Name = "Paid2"
        '
        'Paid3
        '
        Me.Paid3.DataPropertyName = "Paid3"
        Me.Paid3.HeaderText = "Paid3"
        Me.Paid3.Name = "Paid3"
        '
        'TaxWithLump12
        '
        Me.TaxWithLump12.DataPropertyName = "TaxWithLump12"
        Me.TaxWithLump12.HeaderText = "TaxWithLump12"
        Me.TaxWithLump12.Name = "TaxWithLump12"
        '
        'Paid7istributionRetirement
        '
        Me.Paid7istributionRetirement.DataPropertyName = "Paid7istributionRetirement"
        Me.Paid7istributionRetirement.HeaderText = "Paid7istributionRetirement"
        Me.Paid7istributionRetirement.Name = "Paid7istributionRetirement"
        '
        'TaxWithRolloverRetirement
        '
        Me.TaxWithRolloverRetirement.DataPropertyName = "TaxWithRolloverRetirement"
        Me.TaxWithRolloverRetirement.HeaderText = "TaxWithRolloverRetirement"
        Me.TaxWithRolloverRetirement.Name = "TaxWithRolloverRetirement"
        '
        'TaxWithNonresidentDistribution
        '
        Me.TaxWithNonresidentDistribution.DataPropertyName = "TaxWithNonresidentDistribution"
        Me.TaxWithNonresidentDistribution.HeaderText = "TaxWithNonresidentDistribution"
        Me.TaxWithNonresidentDistribution.Name = "TaxWithNonresidentDistribution"
        '
        'Paid9ributed
        '
        Me.Paid9ributed.DataPropertyName = "Paid9ributed"
        Me.Paid9ributed.HeaderText = "Paid9ributed"
        Me.Paid9ributed.Name = "Paid9ributed"
        '
        'Paid10
        '
        Me.Paid10.DataPropertyName = "Paid10"
        Me.Paid10.HeaderText = "Paid10"
        Me.Paid10.Name = "Paid10"
        '
        'Paid11
        '
        Me.Paid11.DataPropertyName = "Paid11"
        Me.Paid11.HeaderText = "Paid11"
        Me.Paid11.Name = "Paid11"
        '
        'Paid12
        '
        Me.Paid12.DataPropertyName = "Paid12"
        Me.Paid12.HeaderText = "Paid12"
        Me.Paid12.Name = "Paid12"
        '
        'Paid13
        '
        Me.Paid13.DataPropertyName = "Paid13"
        Me.Paid13.HeaderText = "Paid13"
        Me.Paid13.Name = "Paid13"
        '
        'Paid14Aribution
        '
        Me.Paid14Aribution.DataPropertyName = "Paid14Aribution"
        Me.Paid14Aribution.HeaderText = "Paid14Aribution"
        Me.Paid14Aribution.Name = "Paid14Aribution"
        '
        'Paid14Bribution
        '
        Me.Paid14Bribution.DataPropertyName = "Paid14Bribution"
        Me.Paid14Bribution.HeaderText = "Paid14Bribution"
        Me.Paid14Bribution.Name = "Paid14Bribution"
        '
        'Paid14Cretion
        '
        Me.Paid14Cretion.DataPropertyName = "Paid14Cretion"
        Me.Paid14Cretion.HeaderText = "Paid14Cretion"
        Me.Paid14Cretion.Name = "Paid14Cretion"
        '
        'DistributionCode
        '
        Me.DistributionCode.DataPropertyName = "DistributionCode"
        Me.DistributionCode.HeaderText = "DistributionCode"
        Me.DistributionCode.Name = "DistributionCode"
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
        CType(Me.F4807CImportLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ProviderNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProviderNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProviderSSNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4807CImportLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastFatherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastMotherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents ReplaceOrIgnore As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SocialSecurityNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeAddress1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeAddress2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeCity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeState As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeZipCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankAccountNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeOfPlan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxWithLump12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid7istributionRetirement As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxWithRolloverRetirement As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxWithNonresidentDistribution As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid9ributed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14Aribution As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14Bribution As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid14Cretion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DistributionCode As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
