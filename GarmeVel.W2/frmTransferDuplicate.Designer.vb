<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferDuplicate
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
        Me.EmployeeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SocialSecurityNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastFatherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastMotherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MiddleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblEmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.F499R2W2ImportLayoutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnReplaceAll = New System.Windows.Forms.Button()
        Me.btnIgnoreAll = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.TblEmployeesTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblEmployeesTableAdapter()
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayeeInformationLayoutDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PayeeInformationLayoutDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReplaceOrIgnore, Me.EmployeeID, Me.SocialSecurityNoDataGridViewTextBoxColumn, Me.LastFatherDataGridViewTextBoxColumn, Me.LastMotherDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.MiddleNameDataGridViewTextBoxColumn})
        Me.PayeeInformationLayoutDataGridView.DataSource = Me.TblEmployeesBindingSource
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
        'EmployeeID
        '
        Me.EmployeeID.DataPropertyName = "EmployeeID"
        Me.EmployeeID.HeaderText = "EmployeeID"
        Me.EmployeeID.Name = "EmployeeID"
        Me.EmployeeID.Visible = False
        '
        'SocialSecurityNoDataGridViewTextBoxColumn
        '
        Me.SocialSecurityNoDataGridViewTextBoxColumn.DataPropertyName = "SocialSecurityNo"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.HeaderText = "SocialSecurityNo"
        Me.SocialSecurityNoDataGridViewTextBoxColumn.Name = "SocialSecurityNoDataGridViewTextBoxColumn"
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
        'TblEmployeesBindingSource
        '
        Me.TblEmployeesBindingSource.DataMember = "tblEmployees"
        Me.TblEmployeesBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TblEmployeesTableAdapter
        '
        Me.TblEmployeesTableAdapter.ClearBeforeFill = True
        '
        'frmTransferDuplicate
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
        Me.Name = "frmTransferDuplicate"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Existing Form List"
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayeeInformationLayoutDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F499R2W2ImportLayoutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsImport As dsImport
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
    Friend WithEvents F499R2W2ImportLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblEmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClientData As dsClientData
    Friend WithEvents TblEmployeesTableAdapter As GarmeVel.dsClientDataTableAdapters.tblEmployeesTableAdapter
    Friend WithEvents ReplaceOrIgnore As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents EmployeeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SocialSecurityNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastFatherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastMotherDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
