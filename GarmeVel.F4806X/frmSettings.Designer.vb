<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sort Settings")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Report Setting")
        Me.DsClientData = New GarmeVel.dsClientData
        Me.TblSortSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSortSettingsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblSortSettingsTableAdapter
        Me.SettingsList = New System.Windows.Forms.TreeView
        Me.ContainerPanel = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSortSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSortSettingsBindingSource
        '
        Me.TblSortSettingsBindingSource.DataMember = "tblSortSettings"
        Me.TblSortSettingsBindingSource.DataSource = Me.DsClientData
        '
        'TblSortSettingsTableAdapter
        '
        Me.TblSortSettingsTableAdapter.ClearBeforeFill = True
        '
        'SettingsList
        '
        Me.SettingsList.Location = New System.Drawing.Point(12, 12)
        Me.SettingsList.Name = "SettingsList"
        TreeNode1.Name = "SortSettings"
        TreeNode1.Text = "Sort Settings"
        TreeNode2.Name = "DuplexSetting"
        TreeNode2.Text = "Report Setting"
        Me.SettingsList.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2})
        Me.SettingsList.ShowLines = False
        Me.SettingsList.ShowPlusMinus = False
        Me.SettingsList.Size = New System.Drawing.Size(96, 180)
        Me.SettingsList.TabIndex = 0
        '
        'ContainerPanel
        '
        Me.ContainerPanel.Location = New System.Drawing.Point(114, 12)
        Me.ContainerPanel.Name = "ContainerPanel"
        Me.ContainerPanel.Size = New System.Drawing.Size(344, 180)
        Me.ContainerPanel.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(383, 198)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 228)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.ContainerPanel)
        Me.Controls.Add(Me.SettingsList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "F480.6X Print Settings"
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSortSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblSortSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSortSettingsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblSortSettingsTableAdapter
    Friend WithEvents SettingsList As System.Windows.Forms.TreeView
    Friend WithEvents ContainerPanel As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
