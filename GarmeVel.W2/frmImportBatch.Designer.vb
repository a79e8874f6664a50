<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportBatch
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
        Me.TblImportLogDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnDeleteBatch = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ImportID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportDateTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblImportLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsImport = New GarmeVel.dsImport()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TblImportLogTableAdapter = New GarmeVel.dsImportTableAdapters.tblImportLogTableAdapter()
        CType(Me.TblImportLogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblImportLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblImportLogDataGridView
        '
        Me.TblImportLogDataGridView.AllowUserToAddRows = False
        Me.TblImportLogDataGridView.AllowUserToDeleteRows = False
        Me.TblImportLogDataGridView.AllowUserToResizeRows = False
        Me.TblImportLogDataGridView.AutoGenerateColumns = False
        Me.TblImportLogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.btnDeleteBatch, Me.ImportID, Me.ImportCountDataGridViewTextBoxColumn, Me.ImportDateTimeDataGridViewTextBoxColumn})
        Me.TblImportLogDataGridView.DataSource = Me.TblImportLogBindingSource
        Me.TblImportLogDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.TblImportLogDataGridView.MultiSelect = False
        Me.TblImportLogDataGridView.Name = "TblImportLogDataGridView"
        Me.TblImportLogDataGridView.ReadOnly = True
        Me.TblImportLogDataGridView.RowHeadersVisible = False
        Me.TblImportLogDataGridView.Size = New System.Drawing.Size(399, 234)
        Me.TblImportLogDataGridView.TabIndex = 2
        '
        'btnDeleteBatch
        '
        Me.btnDeleteBatch.HeaderText = ""
        Me.btnDeleteBatch.Name = "btnDeleteBatch"
        Me.btnDeleteBatch.ReadOnly = True
        Me.btnDeleteBatch.Text = "Delete"
        Me.btnDeleteBatch.ToolTipText = "Press to Delete this batch."
        Me.btnDeleteBatch.UseColumnTextForButtonValue = True
        Me.btnDeleteBatch.Width = 80
        '
        'ImportID
        '
        Me.ImportID.DataPropertyName = "ImportID"
        Me.ImportID.HeaderText = "ImportID"
        Me.ImportID.Name = "ImportID"
        Me.ImportID.ReadOnly = True
        '
        'ImportCountDataGridViewTextBoxColumn
        '
        Me.ImportCountDataGridViewTextBoxColumn.DataPropertyName = "ImportCount"
        Me.ImportCountDataGridViewTextBoxColumn.HeaderText = "Form Amount"
        Me.ImportCountDataGridViewTextBoxColumn.Name = "ImportCountDataGridViewTextBoxColumn"
        Me.ImportCountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImportDateTimeDataGridViewTextBoxColumn
        '
        Me.ImportDateTimeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ImportDateTimeDataGridViewTextBoxColumn.DataPropertyName = "ImportDateTime"
        Me.ImportDateTimeDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.ImportDateTimeDataGridViewTextBoxColumn.Name = "ImportDateTimeDataGridViewTextBoxColumn"
        Me.ImportDateTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TblImportLogBindingSource
        '
        Me.TblImportLogBindingSource.DataMember = "tblImportLog"
        Me.TblImportLogBindingSource.DataSource = Me.DsImport
        '
        'DsImport
        '
        Me.DsImport.DataSetName = "dsImport"
        Me.DsImport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(336, 252)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'TblImportLogTableAdapter
        '
        Me.TblImportLogTableAdapter.ClearBeforeFill = True
        '
        'frmImportBatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 285)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TblImportLogDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportBatch"
        Me.ShowIcon = False
        Me.Text = "Import Batch"
        CType(Me.TblImportLogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblImportLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblImportLogDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsImport As GarmeVel.dsImport
    Friend WithEvents TblImportLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblImportLogTableAdapter As GarmeVel.dsImportTableAdapters.tblImportLogTableAdapter
    Friend WithEvents btnDeleteBatch As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ImportID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportDateTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
