<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeeSelect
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployeeSelect))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TblPayeesDataGridView = New System.Windows.Forms.DataGridView
        Me.Selected = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SocialSecurityNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompleteNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2ControlNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2CostPensionAnnuity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2Wages = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2Commissions = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2Allowances = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2Tips = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2ReimbursedExpenses = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2TaxWithheld = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2RetirementFund = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2ContCODAPlans = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2SalActNO324 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2SocSecWages = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2SocSecTips = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2SocSecTaxWithheld = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2MedWagesTips = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2MedTaxWithheld = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2UncSocSecTaxTips = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2UncMedTaxTips = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2HIRE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblF499R2W2NoCorrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.lnkViewDetails = New System.Windows.Forms.LinkLabel
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.TblF499R2cW2cTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cTableAdapter
        Me.TblF499R2W2_NoCorrTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF499R2W2_NoCorrTableAdapter
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF499R2W2NoCorrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblPayeesDataGridView
        '
        resources.ApplyResources(Me.TblPayeesDataGridView, "TblPayeesDataGridView")
        Me.TblPayeesDataGridView.AllowUserToAddRows = False
        Me.TblPayeesDataGridView.AllowUserToDeleteRows = False
        Me.TblPayeesDataGridView.AutoGenerateColumns = False
        Me.TblPayeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selected, Me.SocialSecurityNoDataGridViewTextBoxColumn, Me.CompleteNameDataGridViewTextBoxColumn, Me.F499R2W2ControlNumber, Me.F499R2W2CostPensionAnnuity, Me.F499R2W2Wages, Me.F499R2W2Commissions, Me.F499R2W2Allowances, Me.F499R2W2Tips, Me.F499R2W2ReimbursedExpenses, Me.F499R2W2TaxWithheld, Me.F499R2W2RetirementFund, Me.F499R2W2ContCODAPlans, Me.F499R2W2SalActNO324, Me.F499R2W2SocSecWages, Me.F499R2W2SocSecTips, Me.F499R2W2SocSecTaxWithheld, Me.F499R2W2MedWagesTips, Me.F499R2W2MedTaxWithheld, Me.F499R2W2UncSocSecTaxTips, Me.F499R2W2UncMedTaxTips, Me.F499R2W2HIRE})
        Me.TblPayeesDataGridView.DataSource = Me.TblF499R2W2NoCorrBindingSource
        Me.TblPayeesDataGridView.MultiSelect = False
        Me.TblPayeesDataGridView.Name = "TblPayeesDataGridView"
        Me.TblPayeesDataGridView.RowHeadersVisible = False
        Me.TblPayeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Selected
        '
        Me.Selected.DataPropertyName = "Selected"
        resources.ApplyResources(Me.Selected, "Selected")
        Me.Selected.Name = "Selected"
        '
        'SocialSecurityNoDataGridViewTextBoxColumn
        '
        Me.SocialSecurityNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SocialSecurityNoDataGridViewTextBoxColumn.DataPropertyName = "SocialSecurityNo"
        resources.ApplyResources(Me.SocialSecurityNoDataGridViewTextBoxColumn, "SocialSecurityNoDataGridViewTextBoxColumn")
        Me.SocialSecurityNoDataGridViewTextBoxColumn.Name = "SocialSecurityNoDataGridViewTextBoxColumn"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CompleteNameDataGridViewTextBoxColumn
        '
        Me.CompleteNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CompleteNameDataGridViewTextBoxColumn.DataPropertyName = "CompleteName"
        resources.ApplyResources(Me.CompleteNameDataGridViewTextBoxColumn, "CompleteNameDataGridViewTextBoxColumn")
        Me.CompleteNameDataGridViewTextBoxColumn.Name = "CompleteNameDataGridViewTextBoxColumn"
        Me.CompleteNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'F499R2W2ControlNumber
        '
        Me.F499R2W2ControlNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F499R2W2ControlNumber.DataPropertyName = "F499R2W2ControlNumber"
        resources.ApplyResources(Me.F499R2W2ControlNumber, "F499R2W2ControlNumber")
        Me.F499R2W2ControlNumber.Name = "F499R2W2ControlNumber"
        '
        'F499R2W2CostPensionAnnuity
        '
        Me.F499R2W2CostPensionAnnuity.DataPropertyName = "F499R2W2CostPensionAnnuity"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.F499R2W2CostPensionAnnuity.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.F499R2W2CostPensionAnnuity, "F499R2W2CostPensionAnnuity")
        Me.F499R2W2CostPensionAnnuity.Name = "F499R2W2CostPensionAnnuity"
        '
        'F499R2W2Wages
        '
        Me.F499R2W2Wages.DataPropertyName = "F499R2W2Wages"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.F499R2W2Wages.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.F499R2W2Wages, "F499R2W2Wages")
        Me.F499R2W2Wages.Name = "F499R2W2Wages"
        '
        'F499R2W2Commissions
        '
        Me.F499R2W2Commissions.DataPropertyName = "F499R2W2Commissions"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.F499R2W2Commissions.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.F499R2W2Commissions, "F499R2W2Commissions")
        Me.F499R2W2Commissions.Name = "F499R2W2Commissions"
        '
        'F499R2W2Allowances
        '
        Me.F499R2W2Allowances.DataPropertyName = "F499R2W2Allowances"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.F499R2W2Allowances.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.F499R2W2Allowances, "F499R2W2Allowances")
        Me.F499R2W2Allowances.Name = "F499R2W2Allowances"
        '
        'F499R2W2Tips
        '
        Me.F499R2W2Tips.DataPropertyName = "F499R2W2Tips"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.F499R2W2Tips.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.F499R2W2Tips, "F499R2W2Tips")
        Me.F499R2W2Tips.Name = "F499R2W2Tips"
        '
        'F499R2W2ReimbursedExpenses
        '
        Me.F499R2W2ReimbursedExpenses.DataPropertyName = "F499R2W2ReimbursedExpenses"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.F499R2W2ReimbursedExpenses.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.F499R2W2ReimbursedExpenses, "F499R2W2ReimbursedExpenses")
        Me.F499R2W2ReimbursedExpenses.Name = "F499R2W2ReimbursedExpenses"
        '
        'F499R2W2TaxWithheld
        '
        Me.F499R2W2TaxWithheld.DataPropertyName = "F499R2W2TaxWithheld"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.F499R2W2TaxWithheld.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.F499R2W2TaxWithheld, "F499R2W2TaxWithheld")
        Me.F499R2W2TaxWithheld.Name = "F499R2W2TaxWithheld"
        '
        'F499R2W2RetirementFund
        '
        Me.F499R2W2RetirementFund.DataPropertyName = "F499R2W2RetirementFund"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.F499R2W2RetirementFund.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.F499R2W2RetirementFund, "F499R2W2RetirementFund")
        Me.F499R2W2RetirementFund.Name = "F499R2W2RetirementFund"
        '
        'F499R2W2ContCODAPlans
        '
        Me.F499R2W2ContCODAPlans.DataPropertyName = "F499R2W2ContCODAPlans"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.F499R2W2ContCODAPlans.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.F499R2W2ContCODAPlans, "F499R2W2ContCODAPlans")
        Me.F499R2W2ContCODAPlans.Name = "F499R2W2ContCODAPlans"
        '
        'F499R2W2SalActNO324
        '
        Me.F499R2W2SalActNO324.DataPropertyName = "F499R2W2SalActNO324"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.F499R2W2SalActNO324.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.F499R2W2SalActNO324, "F499R2W2SalActNO324")
        Me.F499R2W2SalActNO324.Name = "F499R2W2SalActNO324"
        '
        'F499R2W2SocSecWages
        '
        Me.F499R2W2SocSecWages.DataPropertyName = "F499R2W2SocSecWages"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.F499R2W2SocSecWages.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.F499R2W2SocSecWages, "F499R2W2SocSecWages")
        Me.F499R2W2SocSecWages.Name = "F499R2W2SocSecWages"
        '
        'F499R2W2SocSecTips
        '
        Me.F499R2W2SocSecTips.DataPropertyName = "F499R2W2SocSecTips"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.F499R2W2SocSecTips.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.F499R2W2SocSecTips, "F499R2W2SocSecTips")
        Me.F499R2W2SocSecTips.Name = "F499R2W2SocSecTips"
        '
        'F499R2W2SocSecTaxWithheld
        '
        Me.F499R2W2SocSecTaxWithheld.DataPropertyName = "F499R2W2SocSecTaxWithheld"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.F499R2W2SocSecTaxWithheld.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.F499R2W2SocSecTaxWithheld, "F499R2W2SocSecTaxWithheld")
        Me.F499R2W2SocSecTaxWithheld.Name = "F499R2W2SocSecTaxWithheld"
        '
        'F499R2W2MedWagesTips
        '
        Me.F499R2W2MedWagesTips.DataPropertyName = "F499R2W2MedWagesTips"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.F499R2W2MedWagesTips.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.F499R2W2MedWagesTips, "F499R2W2MedWagesTips")
        Me.F499R2W2MedWagesTips.Name = "F499R2W2MedWagesTips"
        '
        'F499R2W2MedTaxWithheld
        '
        Me.F499R2W2MedTaxWithheld.DataPropertyName = "F499R2W2MedTaxWithheld"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.F499R2W2MedTaxWithheld.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.F499R2W2MedTaxWithheld, "F499R2W2MedTaxWithheld")
        Me.F499R2W2MedTaxWithheld.Name = "F499R2W2MedTaxWithheld"
        '
        'F499R2W2UncSocSecTaxTips
        '
        Me.F499R2W2UncSocSecTaxTips.DataPropertyName = "F499R2W2UncSocSecTaxTips"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.F499R2W2UncSocSecTaxTips.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.F499R2W2UncSocSecTaxTips, "F499R2W2UncSocSecTaxTips")
        Me.F499R2W2UncSocSecTaxTips.Name = "F499R2W2UncSocSecTaxTips"
        '
        'F499R2W2UncMedTaxTips
        '
        Me.F499R2W2UncMedTaxTips.DataPropertyName = "F499R2W2UncMedTaxTips"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.F499R2W2UncMedTaxTips.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.F499R2W2UncMedTaxTips, "F499R2W2UncMedTaxTips")
        Me.F499R2W2UncMedTaxTips.Name = "F499R2W2UncMedTaxTips"
        '
        'F499R2W2HIRE
        '
        Me.F499R2W2HIRE.DataPropertyName = "F499R2W2HIRE"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.F499R2W2HIRE.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.F499R2W2HIRE, "F499R2W2HIRE")
        Me.F499R2W2HIRE.Name = "F499R2W2HIRE"
        '
        'TblF499R2W2NoCorrBindingSource
        '
        Me.TblF499R2W2NoCorrBindingSource.DataMember = "tblF499R2W2_NoCorr"
        Me.TblF499R2W2NoCorrBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeeSearchTextBox
        '
        resources.ApplyResources(Me.EmployeeSearchTextBox, "EmployeeSearchTextBox")
        Me.EmployeeSearchTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployeeSearchTextBox.DrawPrompted = True
        Me.EmployeeSearchTextBox.FocusSelect = True
        Me.EmployeeSearchTextBox.Name = "EmployeeSearchTextBox"
        Me.EmployeeSearchTextBox.PromptedFont = New System.Drawing.Font("Verdana", 8.0!)
        Me.EmployeeSearchTextBox.PromptedForeColor = System.Drawing.SystemColors.GrayText
        Me.EmployeeSearchTextBox.PromptedText = "Search"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.ZoomHS
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        resources.ApplyResources(Me.btnSelectAll, "btnSelectAll")
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'lnkViewDetails
        '
        resources.ApplyResources(Me.lnkViewDetails, "lnkViewDetails")
        Me.lnkViewDetails.Name = "lnkViewDetails"
        Me.lnkViewDetails.TabStop = True
        '
        'BindingNavigator1
        '
        resources.ApplyResources(Me.BindingNavigator1, "BindingNavigator1")
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TblF499R2W2NoCorrBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'BindingNavigatorCountItem
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'TblF499R2cW2cTableAdapter
        '
        Me.TblF499R2cW2cTableAdapter.ClearBeforeFill = True
        '
        'TblF499R2W2_NoCorrTableAdapter
        '
        Me.TblF499R2W2_NoCorrTableAdapter.ClearBeforeFill = True
        '
        'frmEmployeeSelect
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.lnkViewDetails)
        Me.Controls.Add(Me.EmployeeSearchTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TblPayeesDataGridView)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmployeeSelect"
        Me.ShowIcon = False
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF499R2W2NoCorrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblPayeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EmployeeSearchTextBox As VALRENO.PromptedTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents PayeeIDColummn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblF499R2W2NoCorrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF499R2W2_NoCorrTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2W2_NoCorrTableAdapter
    Friend WithEvents lnkViewDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblF499R2cW2cTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2cW2cTableAdapter
    Friend WithEvents Selected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SocialSecurityNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ControlNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2CostPensionAnnuity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2Wages As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2Commissions As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2Allowances As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2Tips As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ReimbursedExpenses As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2TaxWithheld As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2RetirementFund As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ContCODAPlans As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2SalActNO324 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2SocSecWages As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2SocSecTips As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2SocSecTaxWithheld As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2MedWagesTips As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2MedTaxWithheld As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2UncSocSecTaxTips As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2UncMedTaxTips As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2HIRE As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
