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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Instructions", "Rev. 0907"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"F480.6B.1", "Rev. 0907"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"F480.6B.1 & Inst.", "Rev. 1009"}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationControl))
        Me.BasicSearchPanel = New VALRENO.CustomPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption
        Me.FormToolStrip = New System.Windows.Forms.ToolStrip
        Me.AddQuarterButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteQuarterButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportQuarterButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.FromTransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FromF4806BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ValidateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.EtransToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintBlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Page1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Page2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuartersListView = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.DsClientData = New GarmeVel.dsClientData
        Me.TblFormsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblFormsTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter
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
        Me.BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.Horizontal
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
        Me.Label1.Text = "Annual Reconciliation Statement of Income Subject to Withholding"
        '
        'NavigateBarCaption1
        '
        Me.NavigateBarCaption1.Caption = "FORM 480.6B.1"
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
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddQuarterButton, Me.DeleteQuarterButton, Me.ToolStripSeparator1, Me.ImportQuarterButton, Me.ToolStripDropDownButton1})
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
        Me.AddQuarterButton.Image = CType(resources.GetObject("AddQuarterButton.Image"), System.Drawing.Image)
        Me.AddQuarterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddQuarterButton.Name = "AddQuarterButton"
        Me.AddQuarterButton.Size = New System.Drawing.Size(33, 22)
        Me.AddQuarterButton.Text = "Add"
        Me.AddQuarterButton.ToolTipText = "Add New Form"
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
        Me.ImportQuarterButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromTransactionToolStripMenuItem, Me.FromF4806BToolStripMenuItem})
        Me.ImportQuarterButton.Image = CType(resources.GetObject("ImportQuarterButton.Image"), System.Drawing.Image)
        Me.ImportQuarterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportQuarterButton.Name = "ImportQuarterButton"
        Me.ImportQuarterButton.Size = New System.Drawing.Size(63, 22)
        Me.ImportQuarterButton.Text = "Transfer"
        Me.ImportQuarterButton.ToolTipText = "Transfer"
        '
        'FromTransactionToolStripMenuItem
        '
        Me.FromTransactionToolStripMenuItem.Name = "FromTransactionToolStripMenuItem"
        Me.FromTransactionToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.FromTransactionToolStripMenuItem.Text = "from Transaction"
        '
        'FromF4806BToolStripMenuItem
        '
        Me.FromF4806BToolStripMenuItem.Name = "FromF4806BToolStripMenuItem"
        Me.FromF4806BToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.FromF4806BToolStripMenuItem.Text = "from F480.6B"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ValidateToolStripMenuItem, Me.ToolStripSeparator2, Me.EtransToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintBlankToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripDropDownButton1.Text = "Tools"
        Me.ToolStripDropDownButton1.ToolTipText = "Tools"
        '
        'ValidateToolStripMenuItem
        '
        Me.ValidateToolStripMenuItem.Name = "ValidateToolStripMenuItem"
        Me.ValidateToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ValidateToolStripMenuItem.Text = "Validate 480.6B.1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(215, 6)
        '
        'EtransToolStripMenuItem
        '
        Me.EtransToolStripMenuItem.Name = "EtransToolStripMenuItem"
        Me.EtransToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.EtransToolStripMenuItem.Text = "Electronic Transfer 480.6B.1"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(215, 6)
        Me.ToolStripSeparator4.Visible = False
        '
        'PrintBlankToolStripMenuItem
        '
        Me.PrintBlankToolStripMenuItem.Name = "PrintBlankToolStripMenuItem"
        Me.PrintBlankToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.PrintBlankToolStripMenuItem.Text = "Print Blank Return"
        Me.PrintBlankToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Page1ToolStripMenuItem, Me.Page2ToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.PrintToolStripMenuItem.Text = "Print 480.6B.1"
        Me.PrintToolStripMenuItem.Visible = False
        '
        'Page1ToolStripMenuItem
        '
        Me.Page1ToolStripMenuItem.Name = "Page1ToolStripMenuItem"
        Me.Page1ToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.Page1ToolStripMenuItem.Text = "480.6B.1 (Page 1)"
        '
        'Page2ToolStripMenuItem
        '
        Me.Page2ToolStripMenuItem.Name = "Page2ToolStripMenuItem"
        Me.Page2ToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.Page2ToolStripMenuItem.Text = "480.6B.1 (Page 2)"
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
        ListViewItem3.Group = ListViewGroup2
        Me.QuartersListView.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3})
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
    Friend WithEvents QuartersListView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblFormsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblFormsTableAdapter As GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddQuarterButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ValidateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EtransToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintBlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Page1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Page2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportQuarterButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FromTransactionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromF4806BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
