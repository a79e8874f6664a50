<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayeeSelect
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
        Me.TblPayeesDataGridView = New System.Windows.Forms.DataGridView
        Me.PayeeIDColummn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.optSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblPayeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData
        Me.BasicSearchPanel = New VALRENO.CustomPanel
        Me.EmployeeSearchTextBox = New VALRENO.PromptedTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.TblPayeesTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblPayeesTableAdapter
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.optTypeofAdd = New VALRENO.Forms.GroupBoxExt
        Me.RadioButtonExt2 = New VALRENO.Forms.RadioButtonExt
        Me.RadioButtonExt1 = New VALRENO.Forms.RadioButtonExt
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPayeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BasicSearchPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.optTypeofAdd.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblPayeesDataGridView
        '
        Me.TblPayeesDataGridView.AllowUserToAddRows = False
        Me.TblPayeesDataGridView.AllowUserToDeleteRows = False
        Me.TblPayeesDataGridView.AllowUserToOrderColumns = True
        Me.TblPayeesDataGridView.AutoGenerateColumns = False
        Me.TblPayeesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PayeeIDColummn, Me.optSelect, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3})
        Me.TblPayeesDataGridView.DataSource = Me.TblPayeesBindingSource
        Me.TblPayeesDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.TblPayeesDataGridView.Location = New System.Drawing.Point(0, 41)
        Me.TblPayeesDataGridView.Name = "TblPayeesDataGridView"
        Me.TblPayeesDataGridView.RowHeadersVisible = False
        Me.TblPayeesDataGridView.Size = New System.Drawing.Size(514, 246)
        Me.TblPayeesDataGridView.TabIndex = 1
        '
        'PayeeIDColummn
        '
        Me.PayeeIDColummn.DataPropertyName = "PayeeID"
        Me.PayeeIDColummn.HeaderText = "PayeeID"
        Me.PayeeIDColummn.Name = "PayeeIDColummn"
        Me.PayeeIDColummn.Visible = False
        Me.PayeeIDColummn.Width = 50
        '
        'optSelect
        '
        Me.optSelect.HeaderText = ""
        Me.optSelect.Name = "optSelect"
        Me.optSelect.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SocialSecurityNo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Social Security No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TblPayeesBindingSource
        '
        Me.TblPayeesBindingSource.DataMember = "tblPayees"
        Me.TblPayeesBindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.EnforceConstraints = False
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BasicSearchPanel
        '
        Me.BasicSearchPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BasicSearchPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.BasicSearchPanel.Controls.Add(Me.EmployeeSearchTextBox)
        Me.BasicSearchPanel.Controls.Add(Me.PictureBox1)
        Me.BasicSearchPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.ForwardDiagonal
        Me.BasicSearchPanel.Location = New System.Drawing.Point(0, 0)
        Me.BasicSearchPanel.Name = "BasicSearchPanel"
        Me.BasicSearchPanel.Size = New System.Drawing.Size(514, 41)
        Me.BasicSearchPanel.TabIndex = 7
        '
        'EmployeeSearchTextBox
        '
        Me.EmployeeSearchTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EmployeeSearchTextBox.DrawPrompted = True
        Me.EmployeeSearchTextBox.FocusSelect = True
        Me.EmployeeSearchTextBox.Location = New System.Drawing.Point(12, 12)
        Me.EmployeeSearchTextBox.Name = "EmployeeSearchTextBox"
        Me.EmployeeSearchTextBox.PromptedFont = New System.Drawing.Font("Verdana", 8.0!)
        Me.EmployeeSearchTextBox.PromptedForeColor = System.Drawing.SystemColors.GrayText
        Me.EmployeeSearchTextBox.PromptedText = "Search"
        Me.EmployeeSearchTextBox.Size = New System.Drawing.Size(172, 20)
        Me.EmployeeSearchTextBox.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.GarmeVel.My.Resources.Resources.ZoomHS
        Me.PictureBox1.Location = New System.Drawing.Point(190, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(432, 293)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'TblPayeesTableAdapter
        '
        Me.TblPayeesTableAdapter.ClearBeforeFill = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(351, 293)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 9
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(5, 293)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(62, 23)
        Me.btnSelectAll.TabIndex = 10
        Me.btnSelectAll.Text = "Select All"
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'optTypeofAdd
        '
        Me.optTypeofAdd.Controls.Add(Me.RadioButtonExt2)
        Me.optTypeofAdd.Controls.Add(Me.RadioButtonExt1)
        Me.optTypeofAdd.Location = New System.Drawing.Point(89, 287)
        Me.optTypeofAdd.Name = "optTypeofAdd"
        Me.optTypeofAdd.SelectedValue = Nothing
        Me.optTypeofAdd.Size = New System.Drawing.Size(224, 32)
        Me.optTypeofAdd.TabIndex = 11
        Me.optTypeofAdd.TabStop = False
        Me.optTypeofAdd.Visible = False
        '
        'RadioButtonExt2
        '
        Me.RadioButtonExt2.AutoSize = True
        Me.RadioButtonExt2.Location = New System.Drawing.Point(95, 9)
        Me.RadioButtonExt2.Name = "RadioButtonExt2"
        Me.RadioButtonExt2.Size = New System.Drawing.Size(128, 17)
        Me.RadioButtonExt2.TabIndex = 1
        Me.RadioButtonExt2.TabStop = True
        Me.RadioButtonExt2.Text = "Transfer Transactions"
        Me.RadioButtonExt2.UseVisualStyleBackColor = True
        Me.RadioButtonExt2.Value = "2"
        '
        'RadioButtonExt1
        '
        Me.RadioButtonExt1.AutoSize = True
        Me.RadioButtonExt1.Location = New System.Drawing.Point(6, 9)
        Me.RadioButtonExt1.Name = "RadioButtonExt1"
        Me.RadioButtonExt1.Size = New System.Drawing.Size(83, 17)
        Me.RadioButtonExt1.TabIndex = 0
        Me.RadioButtonExt1.TabStop = True
        Me.RadioButtonExt1.Text = "Blank Forms"
        Me.RadioButtonExt1.UseVisualStyleBackColor = True
        Me.RadioButtonExt1.Value = "1"
        '
        'frmPayeeSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 323)
        Me.Controls.Add(Me.optTypeofAdd)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TblPayeesDataGridView)
        Me.Controls.Add(Me.BasicSearchPanel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPayeeSelect"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Payee"
        CType(Me.TblPayeesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPayeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.BasicSearchPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.optTypeofAdd.ResumeLayout(False)
        Me.optTypeofAdd.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblPayeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPayeesTableAdapter As GarmeVel.dsClientDataTableAdapters.tblPayeesTableAdapter
    Friend WithEvents TblPayeesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BasicSearchPanel As VALRENO.CustomPanel
    Friend WithEvents EmployeeSearchTextBox As VALRENO.PromptedTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnSelectAll As System.Windows.Forms.Button
    Friend WithEvents optTypeofAdd As VALRENO.Forms.GroupBoxExt
    Friend WithEvents RadioButtonExt2 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents RadioButtonExt1 As VALRENO.Forms.RadioButtonExt
    Friend WithEvents PayeeIDColummn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents optSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
