<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SortSettings
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdDeselect = New System.Windows.Forms.Button()
        Me.cmdSelect = New System.Windows.Forms.Button()
        Me.CurrentSortSettings = New System.Windows.Forms.ListBox()
        Me.SortOptions = New System.Windows.Forms.ListBox()
        Me.DsClientData = New GarmeVel.dsClientData()
        Me.TblSortSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSortSettingsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblSortSettingsTableAdapter()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSortSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Please select the fields by which you will sort the information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmdDeselect
        '
        Me.cmdDeselect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeselect.Location = New System.Drawing.Point(144, 100)
        Me.cmdDeselect.Name = "cmdDeselect"
        Me.cmdDeselect.Size = New System.Drawing.Size(51, 25)
        Me.cmdDeselect.TabIndex = 10
        Me.cmdDeselect.Text = "<"
        Me.cmdDeselect.UseVisualStyleBackColor = True
        '
        'cmdSelect
        '
        Me.cmdSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelect.Location = New System.Drawing.Point(144, 49)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(51, 23)
        Me.cmdSelect.TabIndex = 9
        Me.cmdSelect.Text = ">"
        Me.cmdSelect.UseVisualStyleBackColor = True
        '
        'CurrentSortSettings
        '
        Me.CurrentSortSettings.FormattingEnabled = True
        Me.CurrentSortSettings.Location = New System.Drawing.Point(212, 24)
        Me.CurrentSortSettings.Name = "CurrentSortSettings"
        Me.CurrentSortSettings.Size = New System.Drawing.Size(120, 121)
        Me.CurrentSortSettings.TabIndex = 7
        '
        'SortOptions
        '
        Me.SortOptions.FormattingEnabled = True
        Me.SortOptions.Location = New System.Drawing.Point(6, 24)
        Me.SortOptions.Name = "SortOptions"
        Me.SortOptions.Size = New System.Drawing.Size(120, 121)
        Me.SortOptions.TabIndex = 6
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
        'SortSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdDeselect)
        Me.Controls.Add(Me.cmdSelect)
        Me.Controls.Add(Me.CurrentSortSettings)
        Me.Controls.Add(Me.SortOptions)
        Me.Name = "SortSettings"
        Me.Size = New System.Drawing.Size(344, 180)
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSortSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdDeselect As System.Windows.Forms.Button
    Friend WithEvents cmdSelect As System.Windows.Forms.Button
    Friend WithEvents CurrentSortSettings As System.Windows.Forms.ListBox
    Friend WithEvents SortOptions As System.Windows.Forms.ListBox
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblSortSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSortSettingsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblSortSettingsTableAdapter

End Class
