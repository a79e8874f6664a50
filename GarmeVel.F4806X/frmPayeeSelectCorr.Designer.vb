<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayeeSelectCorr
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayeeSelectCorr))
        Me.TblPayeesDataGridView = New System.Windows.Forms.DataGridView
        Me.SelectedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F499R2W2ControlNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeAddress1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeAddress2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayeeZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BanckAccountIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806Paid10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.F4806With10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblF4806X_NoCorrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TblF4806X_NoCorrTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806X_NoCorrTableAdapter
        Me.TblF4806XCTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806XCTableAdapter
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4806X_NoCorrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TblPayeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SelectedDataGridViewCheckBoxColumn, Me.DataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn, Me.F499R2W2ControlNumber, Me.PayeeAddress1DataGridViewTextBoxColumn, Me.PayeeAddress2DataGridViewTextBoxColumn, Me.PayeeCityDataGridViewTextBoxColumn, Me.PayeeStateDataGridViewTextBoxColumn, Me.PayeeZipDataGridViewTextBoxColumn, Me.BanckAccountIDDataGridViewTextBoxColumn, Me.F4806Paid01DataGridViewTextBoxColumn, Me.F4806Paid02DataGridViewTextBoxColumn, Me.F4806Paid03DataGridViewTextBoxColumn, Me.F4806Paid04DataGridViewTextBoxColumn, Me.F4806Paid05DataGridViewTextBoxColumn, Me.F4806Paid06DataGridViewTextBoxColumn, Me.F4806Paid07DataGridViewTextBoxColumn, Me.F4806Paid08DataGridViewTextBoxColumn, Me.F4806Paid09DataGridViewTextBoxColumn, Me.F4806Paid10DataGridViewTextBoxColumn, Me.F4806With01DataGridViewTextBoxColumn, Me.F4806With02DataGridViewTextBoxColumn, Me.F4806With03DataGridViewTextBoxColumn, Me.F4806With04DataGridViewTextBoxColumn, Me.F4806With05DataGridViewTextBoxColumn, Me.F4806With06DataGridViewTextBoxColumn, Me.F4806With07DataGridViewTextBoxColumn, Me.F4806With08DataGridViewTextBoxColumn, Me.F4806With09DataGridViewTextBoxColumn, Me.F4806With10DataGridViewTextBoxColumn})
        Me.TblPayeesDataGridView.DataSource = Me.TblF4806X_NoCorrBindingSource
        Me.TblPayeesDataGridView.MultiSelect = False
        Me.TblPayeesDataGridView.Name = "TblPayeesDataGridView"
        Me.TblPayeesDataGridView.RowHeadersVisible = False
        Me.TblPayeesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'SelectedDataGridViewCheckBoxColumn
        '
        Me.SelectedDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.SelectedDataGridViewCheckBoxColumn.DataPropertyName = "Selected"
        resources.ApplyResources(Me.SelectedDataGridViewCheckBoxColumn, "SelectedDataGridViewCheckBoxColumn")
        Me.SelectedDataGridViewCheckBoxColumn.Name = "SelectedDataGridViewCheckBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SocialSecurityNo"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        resources.ApplyResources(Me.NameDataGridViewTextBoxColumn, "NameDataGridViewTextBoxColumn")
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'F499R2W2ControlNumber
        '
        Me.F499R2W2ControlNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F499R2W2ControlNumber.DataPropertyName = "ControlNumber"
        resources.ApplyResources(Me.F499R2W2ControlNumber, "F499R2W2ControlNumber")
        Me.F499R2W2ControlNumber.Name = "F499R2W2ControlNumber"
        '
        'PayeeAddress1DataGridViewTextBoxColumn
        '
        Me.PayeeAddress1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PayeeAddress1DataGridViewTextBoxColumn.DataPropertyName = "PayeeAddress1"
        resources.ApplyResources(Me.PayeeAddress1DataGridViewTextBoxColumn, "PayeeAddress1DataGridViewTextBoxColumn")
        Me.PayeeAddress1DataGridViewTextBoxColumn.Name = "PayeeAddress1DataGridViewTextBoxColumn"
        '
        'PayeeAddress2DataGridViewTextBoxColumn
        '
        Me.PayeeAddress2DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PayeeAddress2DataGridViewTextBoxColumn.DataPropertyName = "PayeeAddress2"
        resources.ApplyResources(Me.PayeeAddress2DataGridViewTextBoxColumn, "PayeeAddress2DataGridViewTextBoxColumn")
        Me.PayeeAddress2DataGridViewTextBoxColumn.Name = "PayeeAddress2DataGridViewTextBoxColumn"
        '
        'PayeeCityDataGridViewTextBoxColumn
        '
        Me.PayeeCityDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PayeeCityDataGridViewTextBoxColumn.DataPropertyName = "PayeeCity"
        resources.ApplyResources(Me.PayeeCityDataGridViewTextBoxColumn, "PayeeCityDataGridViewTextBoxColumn")
        Me.PayeeCityDataGridViewTextBoxColumn.Name = "PayeeCityDataGridViewTextBoxColumn"
        '
        'PayeeStateDataGridViewTextBoxColumn
        '
        Me.PayeeStateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PayeeStateDataGridViewTextBoxColumn.DataPropertyName = "PayeeState"
        resources.ApplyResources(Me.PayeeStateDataGridViewTextBoxColumn, "PayeeStateDataGridViewTextBoxColumn")
        Me.PayeeStateDataGridViewTextBoxColumn.Name = "PayeeStateDataGridViewTextBoxColumn"
        '
        'PayeeZipDataGridViewTextBoxColumn
        '
        Me.PayeeZipDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PayeeZipDataGridViewTextBoxColumn.DataPropertyName = "PayeeZip"
        resources.ApplyResources(Me.PayeeZipDataGridViewTextBoxColumn, "PayeeZipDataGridViewTextBoxColumn")
        Me.PayeeZipDataGridViewTextBoxColumn.Name = "PayeeZipDataGridViewTextBoxColumn"
        '
        'BanckAccountIDDataGridViewTextBoxColumn
        '
        Me.BanckAccountIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.BanckAccountIDDataGridViewTextBoxColumn.DataPropertyName = "AcctNumber"
        resources.ApplyResources(Me.BanckAccountIDDataGridViewTextBoxColumn, "BanckAccountIDDataGridViewTextBoxColumn")
        Me.BanckAccountIDDataGridViewTextBoxColumn.Name = "BanckAccountIDDataGridViewTextBoxColumn"
        '
        'F4806Paid01DataGridViewTextBoxColumn
        '
        Me.F4806Paid01DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid01DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid01"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.F4806Paid01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.F4806Paid01DataGridViewTextBoxColumn, "F4806Paid01DataGridViewTextBoxColumn")
        Me.F4806Paid01DataGridViewTextBoxColumn.Name = "F4806Paid01DataGridViewTextBoxColumn"
        '
        'F4806Paid02DataGridViewTextBoxColumn
        '
        Me.F4806Paid02DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid02DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid02"
        DataGridViewCellStyle2.Format = "N2"
        Me.F4806Paid02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.F4806Paid02DataGridViewTextBoxColumn, "F4806Paid02DataGridViewTextBoxColumn")
        Me.F4806Paid02DataGridViewTextBoxColumn.Name = "F4806Paid02DataGridViewTextBoxColumn"
        '
        'F4806Paid03DataGridViewTextBoxColumn
        '
        Me.F4806Paid03DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid03DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid03"
        DataGridViewCellStyle3.Format = "N2"
        Me.F4806Paid03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.F4806Paid03DataGridViewTextBoxColumn, "F4806Paid03DataGridViewTextBoxColumn")
        Me.F4806Paid03DataGridViewTextBoxColumn.Name = "F4806Paid03DataGridViewTextBoxColumn"
        '
        'F4806Paid04DataGridViewTextBoxColumn
        '
        Me.F4806Paid04DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid04DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid04"
        DataGridViewCellStyle4.Format = "N2"
        Me.F4806Paid04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.F4806Paid04DataGridViewTextBoxColumn, "F4806Paid04DataGridViewTextBoxColumn")
        Me.F4806Paid04DataGridViewTextBoxColumn.Name = "F4806Paid04DataGridViewTextBoxColumn"
        '
        'F4806Paid05DataGridViewTextBoxColumn
        '
        Me.F4806Paid05DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid05DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid05"
        DataGridViewCellStyle5.Format = "N2"
        Me.F4806Paid05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.F4806Paid05DataGridViewTextBoxColumn, "F4806Paid05DataGridViewTextBoxColumn")
        Me.F4806Paid05DataGridViewTextBoxColumn.Name = "F4806Paid05DataGridViewTextBoxColumn"
        '
        'F4806Paid06DataGridViewTextBoxColumn
        '
        Me.F4806Paid06DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid06DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid06"
        DataGridViewCellStyle6.Format = "N2"
        Me.F4806Paid06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.F4806Paid06DataGridViewTextBoxColumn, "F4806Paid06DataGridViewTextBoxColumn")
        Me.F4806Paid06DataGridViewTextBoxColumn.Name = "F4806Paid06DataGridViewTextBoxColumn"
        '
        'F4806Paid07DataGridViewTextBoxColumn
        '
        Me.F4806Paid07DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid07DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid07"
        DataGridViewCellStyle7.Format = "N2"
        Me.F4806Paid07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.F4806Paid07DataGridViewTextBoxColumn, "F4806Paid07DataGridViewTextBoxColumn")
        Me.F4806Paid07DataGridViewTextBoxColumn.Name = "F4806Paid07DataGridViewTextBoxColumn"
        '
        'F4806Paid08DataGridViewTextBoxColumn
        '
        Me.F4806Paid08DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid08DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid08"
        DataGridViewCellStyle8.Format = "N2"
        Me.F4806Paid08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.F4806Paid08DataGridViewTextBoxColumn, "F4806Paid08DataGridViewTextBoxColumn")
        Me.F4806Paid08DataGridViewTextBoxColumn.Name = "F4806Paid08DataGridViewTextBoxColumn"
        '
        'F4806Paid09DataGridViewTextBoxColumn
        '
        Me.F4806Paid09DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid09DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid09"
        DataGridViewCellStyle9.Format = "N2"
        Me.F4806Paid09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.F4806Paid09DataGridViewTextBoxColumn, "F4806Paid09DataGridViewTextBoxColumn")
        Me.F4806Paid09DataGridViewTextBoxColumn.Name = "F4806Paid09DataGridViewTextBoxColumn"
        '
        'F4806Paid10DataGridViewTextBoxColumn
        '
        Me.F4806Paid10DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806Paid10DataGridViewTextBoxColumn.DataPropertyName = "F4806Paid10"
        DataGridViewCellStyle10.Format = "N2"
        Me.F4806Paid10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.F4806Paid10DataGridViewTextBoxColumn, "F4806Paid10DataGridViewTextBoxColumn")
        Me.F4806Paid10DataGridViewTextBoxColumn.Name = "F4806Paid10DataGridViewTextBoxColumn"
        '
        'F4806With01DataGridViewTextBoxColumn
        '
        Me.F4806With01DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With01DataGridViewTextBoxColumn.DataPropertyName = "F4806With01"
        DataGridViewCellStyle11.Format = "N2"
        Me.F4806With01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.F4806With01DataGridViewTextBoxColumn, "F4806With01DataGridViewTextBoxColumn")
        Me.F4806With01DataGridViewTextBoxColumn.Name = "F4806With01DataGridViewTextBoxColumn"
        '
        'F4806With02DataGridViewTextBoxColumn
        '
        Me.F4806With02DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With02DataGridViewTextBoxColumn.DataPropertyName = "F4806With02"
        DataGridViewCellStyle12.Format = "N2"
        Me.F4806With02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.F4806With02DataGridViewTextBoxColumn, "F4806With02DataGridViewTextBoxColumn")
        Me.F4806With02DataGridViewTextBoxColumn.Name = "F4806With02DataGridViewTextBoxColumn"
        '
        'F4806With03DataGridViewTextBoxColumn
        '
        Me.F4806With03DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With03DataGridViewTextBoxColumn.DataPropertyName = "F4806With03"
        DataGridViewCellStyle13.Format = "N2"
        Me.F4806With03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.F4806With03DataGridViewTextBoxColumn, "F4806With03DataGridViewTextBoxColumn")
        Me.F4806With03DataGridViewTextBoxColumn.Name = "F4806With03DataGridViewTextBoxColumn"
        '
        'F4806With04DataGridViewTextBoxColumn
        '
        Me.F4806With04DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With04DataGridViewTextBoxColumn.DataPropertyName = "F4806With04"
        DataGridViewCellStyle14.Format = "N2"
        Me.F4806With04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.F4806With04DataGridViewTextBoxColumn, "F4806With04DataGridViewTextBoxColumn")
        Me.F4806With04DataGridViewTextBoxColumn.Name = "F4806With04DataGridViewTextBoxColumn"
        '
        'F4806With05DataGridViewTextBoxColumn
        '
        Me.F4806With05DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With05DataGridViewTextBoxColumn.DataPropertyName = "F4806With05"
        DataGridViewCellStyle15.Format = "N2"
        Me.F4806With05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.F4806With05DataGridViewTextBoxColumn, "F4806With05DataGridViewTextBoxColumn")
        Me.F4806With05DataGridViewTextBoxColumn.Name = "F4806With05DataGridViewTextBoxColumn"
        '
        'F4806With06DataGridViewTextBoxColumn
        '
        Me.F4806With06DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With06DataGridViewTextBoxColumn.DataPropertyName = "F4806With06"
        DataGridViewCellStyle16.Format = "N2"
        Me.F4806With06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.F4806With06DataGridViewTextBoxColumn, "F4806With06DataGridViewTextBoxColumn")
        Me.F4806With06DataGridViewTextBoxColumn.Name = "F4806With06DataGridViewTextBoxColumn"
        '
        'F4806With07DataGridViewTextBoxColumn
        '
        Me.F4806With07DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With07DataGridViewTextBoxColumn.DataPropertyName = "F4806With07"
        DataGridViewCellStyle17.Format = "N2"
        Me.F4806With07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.F4806With07DataGridViewTextBoxColumn, "F4806With07DataGridViewTextBoxColumn")
        Me.F4806With07DataGridViewTextBoxColumn.Name = "F4806With07DataGridViewTextBoxColumn"
        '
        'F4806With08DataGridViewTextBoxColumn
        '
        Me.F4806With08DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With08DataGridViewTextBoxColumn.DataPropertyName = "F4806With08"
        DataGridViewCellStyle18.Format = "N2"
        Me.F4806With08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.F4806With08DataGridViewTextBoxColumn, "F4806With08DataGridViewTextBoxColumn")
        Me.F4806With08DataGridViewTextBoxColumn.Name = "F4806With08DataGridViewTextBoxColumn"
        '
        'F4806With09DataGridViewTextBoxColumn
        '
        Me.F4806With09DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With09DataGridViewTextBoxColumn.DataPropertyName = "F4806With09"
        DataGridViewCellStyle19.Format = "N2"
        Me.F4806With09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.F4806With09DataGridViewTextBoxColumn, "F4806With09DataGridViewTextBoxColumn")
        Me.F4806With09DataGridViewTextBoxColumn.Name = "F4806With09DataGridViewTextBoxColumn"
        '
        'F4806With10DataGridViewTextBoxColumn
        '
        Me.F4806With10DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.F4806With10DataGridViewTextBoxColumn.DataPropertyName = "F4806With10"
        DataGridViewCellStyle20.Format = "N2"
        Me.F4806With10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.F4806With10DataGridViewTextBoxColumn, "F4806With10DataGridViewTextBoxColumn")
        Me.F4806With10DataGridViewTextBoxColumn.Name = "F4806With10DataGridViewTextBoxColumn"
        '
        'TblF4806X_NoCorrBindingSource
        '
        Me.TblF4806X_NoCorrBindingSource.DataMember = "tblF4806X_NoCorr"
        Me.TblF4806X_NoCorrBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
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
        Me.BindingNavigator1.BindingSource = Me.TblF4806X_NoCorrBindingSource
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
        'TblF4806X_NoCorrTableAdapter
        '
        Me.TblF4806X_NoCorrTableAdapter.ClearBeforeFill = True
        '
        'TblF4806XCTableAdapter
        '
        Me.TblF4806XCTableAdapter.ClearBeforeFill = True
        '
        'frmPayeeSelectCorr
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
        Me.Name = "frmPayeeSelectCorr"
        Me.ShowIcon = False
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4806X_NoCorrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lnkViewDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents SocialSecurityNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblF4806X_NoCorrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4806X_NoCorrTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806X_NoCorrTableAdapter
    Friend WithEvents TblF4806XCTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4806XCTableAdapter
    Friend WithEvents SelectedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ControlNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeAddress1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeAddress2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BanckAccountIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid01DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid02DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid03DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid04DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid05DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid06DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid07DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid08DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid09DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806Paid10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With01DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With02DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With03DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With04DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With05DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With06DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With07DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With08DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With09DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4806With10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
