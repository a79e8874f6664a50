<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavigationControl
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
        Me.components = New System.ComponentModel.Container
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Forms", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Blank Returns", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"F480.5", "Rev. 0907"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"F480.5", "Rev. 0808"}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationControl))
        Me.BasicSearchPanel = New VALRENO.CustomPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption
        Me.FormToolStrip = New System.Windows.Forms.ToolStrip
        Me.AddQuarterButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteQuarterButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportQuarterButton = New System.Windows.Forms.ToolStripButton
        Me.QuartersListView = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.DsClientData = New GarmeVel.dsClientData
        Me.TblFormsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblFormsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter
        Me.DToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BasicSearchPanel.SuspendLayout()
        Me.FormToolStrip.SuspendLayout()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblFormsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BasicSearchPanel
        '
        Me.BasicSearchPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BasicSearchPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.BasicSearchPanel.Controls.Add(Me.Label1)
        Me.BasicSearchPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Vertical
        Me.BasicSearchPanel.Location = New System.Drawing.Point(0, 20)
        Me.BasicSearchPanel.Name = "BasicSearchPanel"
        Me.BasicSearchPanel.Size = New System.Drawing.Size(225, 42)
        Me.BasicSearchPanel.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SUMMARY OF THE INFORMATIVE RETURNS"
        '
        'NavigateBarCaption1
        '
        Me.NavigateBarCaption1.Caption = "FORM 480.5"
        Me.NavigateBarCaption1.CollapseMode = True
        Me.NavigateBarCaption1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NavigateBarCaption1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigateBarCaption1.Image = Nothing
        Me.NavigateBarCaption1.Location = New System.Drawing.Point(0, 0)
        Me.NavigateBarCaption1.Name = "NavigateBarCaption1"
        Me.NavigateBarCaption1.Size = New System.Drawing.Size(225, 20)
        Me.NavigateBarCaption1.TabIndex = 7
        '
        'FormToolStrip
        '
        Me.FormToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddQuarterButton, Me.DeleteQuarterButton, Me.ToolStripSeparator1, Me.ImportQuarterButton})
        Me.FormToolStrip.Location = New System.Drawing.Point(0, 62)
        Me.FormToolStrip.Name = "FormToolStrip"
        Me.FormToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.FormToolStrip.Size = New System.Drawing.Size(225, 25)
        Me.FormToolStrip.Stretch = True
        Me.FormToolStrip.TabIndex = 8
        Me.FormToolStrip.Text = "ToolStrip1"
        '
        'AddQuarterButton
        '
        Me.AddQuarterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddQuarterButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AToolStripMenuItem, Me.BToolStripMenuItem, Me.CToolStripMenuItem, Me.DToolStripMenuItem, Me.CToolStripMenuItem1, Me.DToolStripMenuItem1})
        Me.AddQuarterButton.Image = CType(resources.GetObject("AddQuarterButton.Image"), System.Drawing.Image)
        Me.AddQuarterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddQuarterButton.Name = "AddQuarterButton"
        Me.AddQuarterButton.Size = New System.Drawing.Size(42, 22)
        Me.AddQuarterButton.Text = "Add"
        Me.AddQuarterButton.ToolTipText = "Add New Form"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AToolStripMenuItem.Text = "480.6A"
        '
        'BToolStripMenuItem
        '
        Me.BToolStripMenuItem.Name = "BToolStripMenuItem"
        Me.BToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BToolStripMenuItem.Text = "480.6B"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CToolStripMenuItem.Text = "480.6C"
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DToolStripMenuItem.Text = "480.6D"
        '
        'CToolStripMenuItem1
        '
        Me.CToolStripMenuItem1.Name = "CToolStripMenuItem1"
        Me.CToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CToolStripMenuItem1.Text = "480.7C"
        '
        'DeleteQuarterButton
        '
        Me.DeleteQuarterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteQuarterButton.Image = CType(resources.GetObject("DeleteQuarterButton.Image"), System.Drawing.Image)
        Me.DeleteQuarterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteQuarterButton.Name = "DeleteQuarterButton"
        Me.DeleteQuarterButton.Size = New System.Drawing.Size(44, 22)
        Me.DeleteQuarterButton.Text = "Delete"
        Me.DeleteQuarterButton.ToolTipText = "Delete Selected Form"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ImportQuarterButton
        '
        Me.ImportQuarterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ImportQuarterButton.Image = CType(resources.GetObject("ImportQuarterButton.Image"), System.Drawing.Image)
        Me.ImportQuarterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportQuarterButton.Name = "ImportQuarterButton"
        Me.ImportQuarterButton.Size = New System.Drawing.Size(120, 19)
        Me.ImportQuarterButton.Text = "Transfer from 480.6X"
        Me.ImportQuarterButton.ToolTipText = "Import Period from Payroll"
        '
        'QuartersListView
        '
        Me.QuartersListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.QuartersListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QuartersListView.FullRowSelect = True
        ListViewGroup1.Header = "Forms"
        ListViewGroup1.Name = "FormsGroup"
        ListViewGroup2.Header = "Blank Returns"
        ListViewGroup2.Name = "BlankReturnsGroup"
        Me.QuartersListView.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup2})
        Me.QuartersListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        ListViewItem1.Group = ListViewGroup2
        ListViewItem2.Group = ListViewGroup2
        Me.QuartersListView.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2})
        Me.QuartersListView.Location = New System.Drawing.Point(0, 87)
        Me.QuartersListView.MultiSelect = False
        Me.QuartersListView.Name = "QuartersListView"
        Me.QuartersListView.ShowItemToolTips = True
        Me.QuartersListView.Size = New System.Drawing.Size(225, 354)
        Me.QuartersListView.TabIndex = 9
        Me.QuartersListView.UseCompatibleStateImageBehavior = False
        Me.QuartersListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 130
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 150
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblFormsBindingSource
        '
        Me.TblFormsBindingSource.DataMember = "tblForms"
        Me.TblFormsBindingSource.DataSource = Me.DsClientData
        '
        'TblFormsTableAdapter
        '
        Me.TblFormsTableAdapter.ClearBeforeFill = True
        '
        'DToolStripMenuItem1
        '
        Me.DToolStripMenuItem1.Name = "DToolStripMenuItem1"
        Me.DToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.DToolStripMenuItem1.Text = "480.7D"
        '
        'NavigationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.QuartersListView)
        Me.Controls.Add(Me.FormToolStrip)
        Me.Controls.Add(Me.BasicSearchPanel)
        Me.Controls.Add(Me.NavigateBarCaption1)
        Me.Name = "NavigationControl"
        Me.Size = New System.Drawing.Size(225, 441)
        Me.BasicSearchPanel.ResumeLayout(False)
        Me.FormToolStrip.ResumeLayout(False)
        Me.FormToolStrip.PerformLayout()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblFormsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BasicSearchPanel As VALRENO.CustomPanel
    Friend WithEvents NavigateBarCaption1 As VALRENO.NavigationBar.NavigateBarCaption
    Friend WithEvents FormToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents DeleteQuarterButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportQuarterButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents QuartersListView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblFormsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblFormsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddQuarterButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
