<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndustrialCodes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIndustrialCodes))
        Me.cmd = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmbParent = New System.Windows.Forms.ComboBox
        Me.ParentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsIndustrialCodes1 = New GarmeVel.dsIndustrialCodes
        Me.cmbChildDesc = New System.Windows.Forms.ComboBox
        Me.ChildBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.ParentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsIndustrialCodes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmd
        '
        resources.ApplyResources(Me.cmd, "cmd")
        Me.cmd.Name = "cmd"
        Me.cmd.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        resources.ApplyResources(Me.cmdCancel, "cmdCancel")
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmbParent
        '
        resources.ApplyResources(Me.cmbParent, "cmbParent")
        Me.cmbParent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbParent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbParent.DataSource = Me.ParentBindingSource
        Me.cmbParent.DisplayMember = "ParentDesc"
        Me.cmbParent.FormattingEnabled = True
        Me.cmbParent.Name = "cmbParent"
        Me.cmbParent.ValueMember = "ParentID"
        '
        'ParentBindingSource
        '
        Me.ParentBindingSource.DataMember = "tblIndustrialCodesParent_ENG"
        Me.ParentBindingSource.DataSource = Me.DsIndustrialCodes1
        '
        'DsIndustrialCodes1
        '
        Me.DsIndustrialCodes1.DataSetName = "dsIndustrialCodes"
        Me.DsIndustrialCodes1.EnforceConstraints = False
        Me.DsIndustrialCodes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbChildDesc
        '
        resources.ApplyResources(Me.cmbChildDesc, "cmbChildDesc")
        Me.cmbChildDesc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbChildDesc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbChildDesc.DataSource = Me.ChildBindingSource
        Me.cmbChildDesc.DisplayMember = "IndDesc"
        Me.cmbChildDesc.FormattingEnabled = True
        Me.cmbChildDesc.Name = "cmbChildDesc"
        Me.cmbChildDesc.ValueMember = "IndCode"
        '
        'ChildBindingSource
        '
        Me.ChildBindingSource.DataMember = "tblIndustrialCodesChild_ENG"
        Me.ChildBindingSource.DataSource = Me.DsIndustrialCodes1
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'frmIndustrialCodes
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbChildDesc)
        Me.Controls.Add(Me.cmbParent)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmIndustrialCodes"
        CType(Me.ParentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsIndustrialCodes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ParentBindingSource.Sort = "ParentDesc"
        Me.ChildBindingSource.Sort = "IndDesc"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmbParent As System.Windows.Forms.ComboBox
    Friend WithEvents cmbChildDesc As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsIndustrialCodes1 As GarmeVel.dsIndustrialCodes
    Friend WithEvents ParentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChildBindingSource As System.Windows.Forms.BindingSource
End Class
