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
        Me.SortOptions = New System.Windows.Forms.ListBox
        Me.SortSettings = New System.Windows.Forms.ListBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdSelect = New System.Windows.Forms.Button
        Me.cmdDeselect = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DsClientData = New GarmeVel.dsClientData
        Me.TblSortSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSortSettingsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblSortSettingsTableAdapter
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSortSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SortOptions
        '
        Me.SortOptions.FormattingEnabled = True
        Me.SortOptions.Location = New System.Drawing.Point(12, 34)
        Me.SortOptions.Name = "SortOptions"
        Me.SortOptions.Size = New System.Drawing.Size(120, 121)
        Me.SortOptions.TabIndex = 0
        '
        'SortSettings
        '
        Me.SortSettings.FormattingEnabled = True
        Me.SortSettings.Location = New System.Drawing.Point(218, 34)
        Me.SortSettings.Name = "SortSettings"
        Me.SortSettings.Size = New System.Drawing.Size(120, 121)
        Me.SortSettings.TabIndex = 1
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(265, 161)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdSelect
        '
        Me.cmdSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelect.Location = New System.Drawing.Point(150, 59)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(51, 30)
        Me.cmdSelect.TabIndex = 3
        Me.cmdSelect.Text = ">"
        Me.cmdSelect.UseVisualStyleBackColor = True
        '
        'cmdDeselect
        '
        Me.cmdDeselect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeselect.Location = New System.Drawing.Point(150, 110)
        Me.cmdDeselect.Name = "cmdDeselect"
        Me.cmdDeselect.Size = New System.Drawing.Size(51, 30)
        Me.cmdDeselect.TabIndex = 4
        Me.cmdDeselect.Text = "<"
        Me.cmdDeselect.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Please select the fields by which you will sort the information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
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
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 212)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdDeselect)
        Me.Controls.Add(Me.cmdSelect)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.SortSettings)
        Me.Controls.Add(Me.SortOptions)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "F499R-2/W2 Print Settings"
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSortSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SortOptions As System.Windows.Forms.ListBox
    Friend WithEvents SortSettings As System.Windows.Forms.ListBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdSelect As System.Windows.Forms.Button
    Friend WithEvents cmdDeselect As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblSortSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSortSettingsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblSortSettingsTableAdapter
End Class
