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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavigationControl))
        Dim FormsGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Forms", System.Windows.Forms.HorizontalAlignment.Left)
        Dim BlankReturnsGroup As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Blank Returns", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Instructions", "Rev. 0808"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"F480.30", "Rev. 0808"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"F480.30 & Inst.", "Rev. 1009"}, -1)
        Me.BasicSearchPanel = New VALRENO.CustomPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.NavigateBarCaption1 = New VALRENO.NavigationBar.NavigateBarCaption
        Me.FormToolStrip = New System.Windows.Forms.ToolStrip
        Me.AddQuarterButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteQuarterButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportQuarterButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.FromTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.From4806CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.Validate48030ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.EFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintBlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.Label1.Text = "NONRESIDENT ANNUAL RETURN FOR INCOME TAX WITHHELD AT SOURCE"
        '
        'NavigateBarCaption1
        '
        Me.NavigateBarCaption1.Caption = "FORM 480.30"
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
        Me.FormToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddQuarterButton, Me.DeleteQuarterButton, Me.ToolStripSeparator1, Me.ImportQuarterButton, Me.ToolStripSeparator5, Me.ToolStripDropDownButton1})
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
        Me.ImportQuarterButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromTransactionsToolStripMenuItem, Me.From4806CToolStripMenuItem})
        Me.ImportQuarterButton.Image = CType(resources.GetObject("ImportQuarterButton.Image"), System.Drawing.Image)
        Me.ImportQuarterButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImportQuarterButton.Name = "ImportQuarterButton"
        Me.ImportQuarterButton.Size = New System.Drawing.Size(63, 22)
        Me.ImportQuarterButton.Text = "Transfer"
        Me.ImportQuarterButton.ToolTipText = "Import Period from Payroll"
        '
        'FromTransactionsToolStripMenuItem
        '
        Me.FromTransactionsToolStripMenuItem.Name = "FromTransactionsToolStripMenuItem"
        Me.FromTransactionsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.FromTransactionsToolStripMenuItem.Text = "from Transactions"
        '
        'From4806CToolStripMenuItem
        '
        Me.From4806CToolStripMenuItem.Name = "From4806CToolStripMenuItem"
        Me.From4806CToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.From4806CToolStripMenuItem.Text = "from 480.6C"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Validate48030ToolStripMenuItem, Me.ToolStripSeparator3, Me.EFileToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintBlankToolStripMenuItem, Me.PrintReportToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(83, 19)
        Me.ToolStripDropDownButton1.Text = "E-File Menu"
        '
        'Validate48030ToolStripMenuItem
        '
        Me.Validate48030ToolStripMenuItem.Name = "Validate48030ToolStripMenuItem"
        Me.Validate48030ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.Validate48030ToolStripMenuItem.Text = "Validate 480.30"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(181, 6)
        '
        'EFileToolStripMenuItem
        '
        Me.EFileToolStripMenuItem.Name = "EFileToolStripMenuItem"
        Me.EFileToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.EFileToolStripMenuItem.Text = "Create Electronic File"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        Me.ToolStripSeparator4.Visible = False
        '
        'PrintBlankToolStripMenuItem
        '
        Me.PrintBlankToolStripMenuItem.Name = "PrintBlankToolStripMenuItem"
        Me.PrintBlankToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PrintBlankToolStripMenuItem.Text = "Print Blank Report"
        Me.PrintBlankToolStripMenuItem.Visible = False
        '
        'PrintReportToolStripMenuItem
        '
        Me.PrintReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Page1ToolStripMenuItem, Me.Page2ToolStripMenuItem})
        Me.PrintReportToolStripMenuItem.Name = "PrintReportToolStripMenuItem"
        Me.PrintReportToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PrintReportToolStripMenuItem.Text = "Print Report"
        Me.PrintReportToolStripMenuItem.Visible = False
        '
        'Page1ToolStripMenuItem
        '
        Me.Page1ToolStripMenuItem.Name = "Page1ToolStripMenuItem"
        Me.Page1ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.Page1ToolStripMenuItem.Text = "480.30 (Page 1)"
        '
        'Page2ToolStripMenuItem
        '
        Me.Page2ToolStripMenuItem.Name = "Page2ToolStripMenuItem"
        Me.Page2ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.Page2ToolStripMenuItem.Text = "480.30 (Page 2)"
        '
        'QuartersListView
        '
        Me.QuartersListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.QuartersListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QuartersListView.FullRowSelect = True
        FormsGroup.Header = "Forms"
        FormsGroup.Name = "FormsGroup"
        BlankReturnsGroup.Header = "Blank Returns"
        BlankReturnsGroup.Name = "BlankReturnsGroup"
        Me.QuartersListView.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {FormsGroup, BlankReturnsGroup})
        Me.QuartersListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        ListViewItem1.Group = BlankReturnsGroup
        ListViewItem2.Group = BlankReturnsGroup
        ListViewItem3.Group = BlankReturnsGroup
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
    Friend WithEvents EFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Validate48030ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Page1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Page2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BasicSearchPanel As VALRENO.CustomPanel
    Friend WithEvents NavigateBarCaption1 As VALRENO.NavigationBar.NavigateBarCaption
    Friend WithEvents ImportQuarterButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FromTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents From4806CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
