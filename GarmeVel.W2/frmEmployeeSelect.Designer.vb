<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeeSelect
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.TblEmployeesNoW2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblEmployeesNoW2TableAdapter = New GarmeVel.dsClientDataTableAdapters.tblEmployeesNoW2TableAdapter()
        Me.EmployeesDataGridView = New System.Windows.Forms.DataGridView()
        Me.IsSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SocialSecurityNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompleteName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEmployeesNoW2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        '
        'TblEmployeesNoW2BindingSource
        '
        Me.TblEmployeesNoW2BindingSource.DataMember = "tblEmployeesNoW2"
        Me.TblEmployeesNoW2BindingSource.DataSource = Me.DsClientData
        '
        'TblEmployeesNoW2TableAdapter
        '
        Me.TblEmployeesNoW2TableAdapter.ClearBeforeFill = True
        '
        'EmployeesDataGridView
        '
        Me.EmployeesDataGridView.AllowUserToAddRows = False
        Me.EmployeesDataGridView.AllowUserToDeleteRows = False
        Me.EmployeesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmployeesDataGridView.AutoGenerateColumns = False
        Me.EmployeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IsSelected, Me.SocialSecurityNo, Me.CompleteName})
        Me.EmployeesDataGridView.DataSource = Me.TblEmployeesNoW2BindingSource
        Me.EmployeesDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.EmployeesDataGridView.Name = "EmployeesDataGridView"
        Me.EmployeesDataGridView.Size = New System.Drawing.Size(460, 300)
        Me.EmployeesDataGridView.TabIndex = 0
        '
        'IsSelected
        '
        Me.IsSelected.DataPropertyName = "IsSelected"
        Me.IsSelected.HeaderText = ""
        Me.IsSelected.Name = "IsSelected"
        Me.IsSelected.Width = 30
        '
        'SocialSecurityNo
        '
        Me.SocialSecurityNo.DataPropertyName = "SocialSecurityNo"
        Me.SocialSecurityNo.HeaderText = "Social Security No."
        Me.SocialSecurityNo.Name = "SocialSecurityNo"
        Me.SocialSecurityNo.ReadOnly = True
        Me.SocialSecurityNo.Width = 130
        '
        'CompleteName
        '
        Me.CompleteName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CompleteName.DataPropertyName = "CompleteName"
        Me.CompleteName.HeaderText = "Name"
        Me.CompleteName.Name = "CompleteName"
        Me.CompleteName.ReadOnly = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(316, 322)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 25)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(397, 322)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'frmEmployeeSelect
        '
        Me.AcceptButton = Me.btnAdd
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(484, 359)
        Me.Controls.Add(Me.EmployeesDataGridView)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Name = "frmEmployeeSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add W-2 from Existing Employees"
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEmployeesNoW2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblEmployeesNoW2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblEmployeesNoW2TableAdapter As GarmeVel.dsClientDataTableAdapters.tblEmployeesNoW2TableAdapter
    Friend WithEvents EmployeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IsSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SocialSecurityNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompleteName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
