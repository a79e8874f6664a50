<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm4805_rev0907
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm4805_rev0907))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.F4805AmendedCheckBox = New System.Windows.Forms.CheckBox
        Me.TblF4805BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClientData = New GarmeVel.dsClientData
        Me.Label5 = New System.Windows.Forms.Label
        Me.F4805DuplicateCheckBox = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.F4805TitleTextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.F4805DateTextBox = New System.Windows.Forms.TextBox
        Me.btnF4805Date = New System.Windows.Forms.PictureBox
        Me.F4805TotalAmountPaidNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4805AmountWithheldNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.F4805NumberOfDocumentsNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.btnAmendedDate = New System.Windows.Forms.PictureBox
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox
        Me.CustomPanel3 = New VALRENO.CustomPanel
        Me.HeaderTextLabel = New System.Windows.Forms.Label
        Me.TblF4805TableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4805TableAdapter
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.TblF4805BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnF4805Date, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel3.SuspendLayout()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnSave)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.CollapsablePanel1)
        Me.Panel1.Name = "Panel1"
        '
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        resources.ApplyResources(Me.CollapsablePanel1, "CollapsablePanel1")
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Summary of the Informative Returns"
        Me.CollapsablePanel1.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel1.HeadingBackgroundImage = Nothing
        Me.CollapsablePanel1.HeadingBackgroundImageImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.CollapsablePanel1.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel1.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel1.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel1.IsCollapsed = False
        Me.CollapsablePanel1.Name = "CollapsablePanel1"
        Me.CollapsablePanel1.ShowEffect = False
        Me.CollapsablePanel1.ShowHelp = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.F4805DuplicateCheckBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.F4805TitleTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.F4805DateTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnF4805Date, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.F4805TotalAmountPaidNumericTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.F4805AmountWithheldNumericTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.F4805NumberOfDocumentsNumericTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 2, 1)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(650, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.F4805AmendedCheckBox, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 1, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'F4805AmendedCheckBox
        '
        resources.ApplyResources(Me.F4805AmendedCheckBox, "F4805AmendedCheckBox")
        Me.F4805AmendedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4805BindingSource, "F4805Amended", True))
        Me.F4805AmendedCheckBox.Name = "F4805AmendedCheckBox"
        '
        'TblF4805BindingSource
        '
        Me.TblF4805BindingSource.DataMember = "tblF4805"
        Me.TblF4805BindingSource.DataSource = Me.DsClientData
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'F4805DuplicateCheckBox
        '
        resources.ApplyResources(Me.F4805DuplicateCheckBox, "F4805DuplicateCheckBox")
        Me.F4805DuplicateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4805BindingSource, "F4805Duplicate", True))
        Me.F4805DuplicateCheckBox.Name = "F4805DuplicateCheckBox"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'F4805TitleTextBox
        '
        resources.ApplyResources(Me.F4805TitleTextBox, "F4805TitleTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.F4805TitleTextBox, 2)
        Me.F4805TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4805BindingSource, "F4805Title", True))
        Me.F4805TitleTextBox.Name = "F4805TitleTextBox"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'F4805DateTextBox
        '
        resources.ApplyResources(Me.F4805DateTextBox, "F4805DateTextBox")
        Me.F4805DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4805BindingSource, "F4805Date", True))
        Me.F4805DateTextBox.Name = "F4805DateTextBox"
        '
        'btnF4805Date
        '
        resources.ApplyResources(Me.btnF4805Date, "btnF4805Date")
        Me.btnF4805Date.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnF4805Date.Image = My.Resources.Resources.ac0047_24
        Me.btnF4805Date.Name = "btnF4805Date"
        Me.btnF4805Date.TabStop = False
        '
        'F4805TotalAmountPaidNumericTextBox
        '
        Me.F4805TotalAmountPaidNumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4805TotalAmountPaidNumericTextBox, "F4805TotalAmountPaidNumericTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.F4805TotalAmountPaidNumericTextBox, 2)
        Me.F4805TotalAmountPaidNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4805BindingSource, "F4805TotalAmountPaid", True))
        Me.F4805TotalAmountPaidNumericTextBox.DecimalPlaces = 2
        Me.F4805TotalAmountPaidNumericTextBox.DisplayAllDecimals = True
        Me.F4805TotalAmountPaidNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4805TotalAmountPaidNumericTextBox.Name = "F4805TotalAmountPaidNumericTextBox"
        Me.F4805TotalAmountPaidNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4805TotalAmountPaidNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4805TotalAmountPaidNumericTextBox.ShowNegativeColor = True
        Me.F4805TotalAmountPaidNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'F4805AmountWithheldNumericTextBox
        '
        Me.F4805AmountWithheldNumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4805AmountWithheldNumericTextBox, "F4805AmountWithheldNumericTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.F4805AmountWithheldNumericTextBox, 2)
        Me.F4805AmountWithheldNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4805BindingSource, "F4805AmountWithheld", True))
        Me.F4805AmountWithheldNumericTextBox.DecimalPlaces = 2
        Me.F4805AmountWithheldNumericTextBox.DisplayAllDecimals = True
        Me.F4805AmountWithheldNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4805AmountWithheldNumericTextBox.Name = "F4805AmountWithheldNumericTextBox"
        Me.F4805AmountWithheldNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4805AmountWithheldNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4805AmountWithheldNumericTextBox.ShowNegativeColor = True
        Me.F4805AmountWithheldNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'F4805NumberOfDocumentsNumericTextBox
        '
        Me.F4805NumberOfDocumentsNumericTextBox.AllowNegatives = True
        resources.ApplyResources(Me.F4805NumberOfDocumentsNumericTextBox, "F4805NumberOfDocumentsNumericTextBox")
        Me.TableLayoutPanel1.SetColumnSpan(Me.F4805NumberOfDocumentsNumericTextBox, 2)
        Me.F4805NumberOfDocumentsNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4805BindingSource, "F4805NumberOfDocuments", True))
        Me.F4805NumberOfDocumentsNumericTextBox.DecimalPlaces = 0
        Me.F4805NumberOfDocumentsNumericTextBox.DisplayAllDecimals = False
        Me.F4805NumberOfDocumentsNumericTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.F4805NumberOfDocumentsNumericTextBox.Name = "F4805NumberOfDocumentsNumericTextBox"
        Me.F4805NumberOfDocumentsNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4805NumberOfDocumentsNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4805NumberOfDocumentsNumericTextBox.ShowNegativeColor = True
        Me.F4805NumberOfDocumentsNumericTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.btnAmendedDate, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AmendedDateTextBox, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'btnAmendedDate
        '
        resources.ApplyResources(Me.btnAmendedDate, "btnAmendedDate")
        Me.btnAmendedDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAmendedDate.Image = My.Resources.Resources.ac0047_24
        Me.btnAmendedDate.Name = "btnAmendedDate"
        Me.btnAmendedDate.TabStop = False
        '
        'AmendedDateTextBox
        '
        resources.ApplyResources(Me.AmendedDateTextBox, "AmendedDateTextBox")
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4805BindingSource, "AmendedDate", True))
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        '
        'CustomPanel3
        '
        Me.CustomPanel3.Controls.Add(Me.HeaderTextLabel)
        resources.ApplyResources(Me.CustomPanel3, "CustomPanel3")
        Me.CustomPanel3.Name = "CustomPanel3"
        '
        'HeaderTextLabel
        '
        resources.ApplyResources(Me.HeaderTextLabel, "HeaderTextLabel")
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        '
        'TblF4805TableAdapter
        '
        Me.TblF4805TableAdapter.ClearBeforeFill = True
        '
        'CEGerror
        '
        Me.CEGerror.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.CEGerror.ContainerControl = Me
        '
        'frm4805_rev0907
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Name = "frm4805_rev0907"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.TblF4805BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnF4805Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomPanel3 As VALRENO.CustomPanel
    Friend WithEvents HeaderTextLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CollapsablePanel1 As VALRENO.Forms.CollapsablePanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblF4805BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblF4805TableAdapter As GarmeVel.dsClientDataTableAdapters.tblF4805TableAdapter
    Friend WithEvents F4805TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents F4805TotalAmountPaidNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4805AmountWithheldNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4805NumberOfDocumentsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F4805AmendedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4805DuplicateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F4805DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnF4805Date As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnAmendedDate As System.Windows.Forms.PictureBox
    Friend WithEvents AmendedDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
