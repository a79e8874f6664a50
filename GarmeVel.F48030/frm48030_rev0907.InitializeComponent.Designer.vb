Partial Class frm48030_rev0907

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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.CustomPanel3 = New VALRENO.CustomPanel
        Me.HeaderTextLabel = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CollapsablePanel3 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBoxExt1 = New VALRENO.Forms.GroupBoxExt
        Me.RadioButtonExt1 = New VALRENO.Forms.RadioButtonExt
        Me.RadioButtonExt2 = New VALRENO.Forms.RadioButtonExt
        Me.RadioButtonExt6 = New VALRENO.Forms.RadioButtonExt
        Me.F48030TypeOfIndustryTextBox = New System.Windows.Forms.TextBox
        Me.CompanyIndustrialCodeTextBox = New System.Windows.Forms.TextBox
        Me.lblIndustrialCode = New System.Windows.Forms.Label
        Me.AmendedCheckBox = New System.Windows.Forms.CheckBox
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox
        Me.btnAmendedDate = New System.Windows.Forms.PictureBox
        Me.CompanyPhysicalAddress1TextBox = New System.Windows.Forms.TextBox
        Me.CompanyPhysicalAddress2TextBox = New System.Windows.Forms.TextBox
        Me.CompanyPostalCityTextBox = New System.Windows.Forms.TextBox
        Me.CompanyPostalStateTextBox = New System.Windows.Forms.TextBox
        Me.CompanyPostalZipMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.CompanyMuninIDComboBox = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.F48030_C1_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C3_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C4_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C6_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C7_L11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C1_TotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C2_TotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F48030_C5_TotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaid12NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxPaidTotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWith12NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxWithTotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDep12NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.TaxDepTotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff11NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.Diff12NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.AmountToPaidNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.CreditForwardNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.DsClientData = New GarmeVel.dsClientData
        Me.tblF48030PartIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblF48030PartIIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBasicInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMunicipalCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tblF48030PartITableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF48030PartITableAdapter
        Me.TblF48030PartIITableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF48030PartIITableAdapter
        Me.TblBasicInfoTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CustomPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CollapsablePanel3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.CollapsablePanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBoxExt1.SuspendLayout()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblF48030PartIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblF48030PartIIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMunicipalCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomPanel3
        '
        Me.CustomPanel3.Controls.Add(Me.HeaderTextLabel)
        Me.CustomPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel3.Name = "CustomPanel3"
        Me.CustomPanel3.Size = New System.Drawing.Size(900, 30)
        Me.CustomPanel3.TabIndex = 0
        '
        'HeaderTextLabel
        '
        Me.HeaderTextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeaderTextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        Me.HeaderTextLabel.Text = "Form 480.30"
        Me.HeaderTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 40)
        Me.Panel2.TabIndex = 2
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(630, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 25)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(720, 8)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 25)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(810, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.CollapsablePanel3)
        Me.Panel1.Controls.Add(Me.CollapsablePanel2)
        Me.Panel1.Controls.Add(Me.CollapsablePanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 1
        '
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        Me.CollapsablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel4)
        Me.CollapsablePanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Basic Information"
        Me.CollapsablePanel1.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel1.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel1.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel1.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel1.IsCollapsed = False
        Me.CollapsablePanel1.Name = "CollapsablePanel1"
        Me.CollapsablePanel1.ShowEffect = False
        Me.CollapsablePanel1.ShowHelp = False
        Me.CollapsablePanel1.Size = New System.Drawing.Size(880, 200)
        Me.CollapsablePanel1.TabIndex = 0
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.F48030TypeOfIndustryTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIndustrialCode, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CompanyIndustrialCodeTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBoxExt1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedCheckBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedDateTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAmendedDate, 2, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.TabIndex = 1
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(330, 160)
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label43, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPhysicalAddress1TextBox, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPhysicalAddress2TextBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label40, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPostalCityTextBox, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPostalStateTextBox, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPostalZipMaskedTextBox, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label41, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyMuninIDComboBox, 1, 3)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel4.TabIndex = 2
        Me.TableLayoutPanel4.SetColumnSpan(Me.CompanyPhysicalAddress1TextBox, 3)
        Me.TableLayoutPanel4.SetColumnSpan(Me.CompanyPhysicalAddress2TextBox, 3)
        Me.TableLayoutPanel4.SetColumnSpan(Me.CompanyMuninIDComboBox, 3)
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Type of industry"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030TypeOfIndustryTextBox
        '
        Me.F48030TypeOfIndustryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "F48030TypeOfIndustry", True))
        Me.F48030TypeOfIndustryTextBox.Name = "F48030TypeOfIndustryTextBox"
        Me.F48030TypeOfIndustryTextBox.Size = New System.Drawing.Size(150, 20)
        Me.F48030TypeOfIndustryTextBox.TabIndex = 4
        Me.F48030TypeOfIndustryTextBox.MaxLength = 40
        '
        'lblIndustrialCode
        '
        Me.lblIndustrialCode.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblIndustrialCode.AutoSize = True
        Me.lblIndustrialCode.Name = "lblIndustrialCode"
        Me.lblIndustrialCode.TabIndex = 5
        Me.lblIndustrialCode.Text = "Industrial code"
        Me.lblIndustrialCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIndustrialCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIndustrialCode.ForeColor = System.Drawing.Color.Blue
        '
        'CompanyIndustrialCodeTextBox
        '
        Me.CompanyIndustrialCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyIndustrialCode", True))
        Me.CompanyIndustrialCodeTextBox.Name = "CompanyIndustrialCodeTextBox"
        Me.CompanyIndustrialCodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CompanyIndustrialCodeTextBox.TabIndex = 6
        Me.CompanyIndustrialCodeTextBox.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Change of address"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxExt1
        '
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt1)
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt2)
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt6)
        Me.GroupBoxExt1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.tblF48030PartIIBindingSource, "ChangeOfAddress", True))
        Me.GroupBoxExt1.Name = "GroupBoxExt1"
        Me.GroupBoxExt1.Size = New System.Drawing.Size(155, 38)
        Me.GroupBoxExt1.TabIndex = 8
        Me.GroupBoxExt1.TabStop = False
        '
        'RadioButtonExt1
        '
        Me.RadioButtonExt1.Size = New System.Drawing.Size(60, 18)
        Me.RadioButtonExt1.Location = New System.Drawing.Point(8, 14)
        Me.RadioButtonExt1.Name = "RadioButtonExt1"
        Me.RadioButtonExt1.TabIndex = 9
        Me.RadioButtonExt1.Text = "Yes"
        Me.RadioButtonExt1.Value = "1"
        Me.RadioButtonExt1.Visible = True
        '
        'RadioButtonExt2
        '
        Me.RadioButtonExt2.Size = New System.Drawing.Size(60, 18)
        Me.RadioButtonExt2.Location = New System.Drawing.Point(80, 14)
        Me.RadioButtonExt2.Name = "RadioButtonExt2"
        Me.RadioButtonExt2.TabIndex = 10
        Me.RadioButtonExt2.Text = "No"
        Me.RadioButtonExt2.Value = "2"
        Me.RadioButtonExt2.Visible = True
        '
        'RadioButtonExt6
        '
        Me.RadioButtonExt6.Size = New System.Drawing.Size(60, 18)
        Me.RadioButtonExt6.Location = New System.Drawing.Point(140, 14)
        Me.RadioButtonExt6.Name = "RadioButtonExt6"
        Me.RadioButtonExt6.TabIndex = 11
        Me.RadioButtonExt6.Text = "None"
        Me.RadioButtonExt6.Value = "0"
        Me.RadioButtonExt6.Visible = False
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label42.AutoSize = True
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "Amended return"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmendedCheckBox
        '
        Me.AmendedCheckBox.AutoSize = True
        Me.AmendedCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.tblF48030PartIIBindingSource, "Amended", True))
        Me.AmendedCheckBox.Name = "AmendedCheckBox"
        Me.AmendedCheckBox.TabIndex = 13
        Me.AmendedCheckBox.Text = "Amended"
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label44.AutoSize = True
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "Amended date"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AmendedDateTextBox
        '
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "AmendedDate", True))
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        Me.AmendedDateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AmendedDateTextBox.TabIndex = 15
        '
        'btnAmendedDate
        '
        Me.btnAmendedDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnAmendedDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAmendedDate.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnAmendedDate.Name = "btnAmendedDate"
        Me.btnAmendedDate.Size = New System.Drawing.Size(20, 20)
        Me.btnAmendedDate.TabIndex = 16
        Me.btnAmendedDate.TabStop = False
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label43.AutoSize = True
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "Physical address"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyPhysicalAddress1TextBox
        '
        Me.CompanyPhysicalAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPhysicalAddress1", True))
        Me.CompanyPhysicalAddress1TextBox.Name = "CompanyPhysicalAddress1TextBox"
        Me.CompanyPhysicalAddress1TextBox.Size = New System.Drawing.Size(330, 20)
        Me.CompanyPhysicalAddress1TextBox.TabIndex = 18
        '
        'CompanyPhysicalAddress2TextBox
        '
        Me.CompanyPhysicalAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPhysicalAddress2", True))
        Me.CompanyPhysicalAddress2TextBox.Name = "CompanyPhysicalAddress2TextBox"
        Me.CompanyPhysicalAddress2TextBox.Size = New System.Drawing.Size(330, 20)
        Me.CompanyPhysicalAddress2TextBox.TabIndex = 19
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label40.AutoSize = True
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "City, state, zip code"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyPostalCityTextBox
        '
        Me.CompanyPostalCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalCity", True))
        Me.CompanyPostalCityTextBox.Name = "CompanyPostalCityTextBox"
        Me.CompanyPostalCityTextBox.Size = New System.Drawing.Size(190, 20)
        Me.CompanyPostalCityTextBox.TabIndex = 21
        '
        'CompanyPostalStateTextBox
        '
        Me.CompanyPostalStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalState", True))
        Me.CompanyPostalStateTextBox.Name = "CompanyPostalStateTextBox"
        Me.CompanyPostalStateTextBox.Size = New System.Drawing.Size(40, 20)
        Me.CompanyPostalStateTextBox.TabIndex = 22
        Me.CompanyPostalStateTextBox.MaxLength = 2
        '
        'CompanyPostalZipMaskedTextBox
        '
        Me.CompanyPostalZipMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalZip", True))
        Me.CompanyPostalZipMaskedTextBox.Mask = "00000-9999"
        Me.CompanyPostalZipMaskedTextBox.Name = "CompanyPostalZipMaskedTextBox"
        Me.CompanyPostalZipMaskedTextBox.Size = New System.Drawing.Size(80, 20)
        Me.CompanyPostalZipMaskedTextBox.TabIndex = 23
        Me.CompanyPostalZipMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label41.AutoSize = True
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "Municipal code"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyMuninIDComboBox
        '
        Me.CompanyMuninIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblBasicInfoBindingSource, "CompanyMuninID", True))
        Me.CompanyMuninIDComboBox.DataSource = Me.TblMunicipalCodesBindingSource
        Me.CompanyMuninIDComboBox.DisplayMember = "MunName"
        Me.CompanyMuninIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CompanyMuninIDComboBox.Name = "CompanyMuninIDComboBox"
        Me.CompanyMuninIDComboBox.Size = New System.Drawing.Size(250, 21)
        Me.CompanyMuninIDComboBox.TabIndex = 25
        Me.CompanyMuninIDComboBox.ValueMember = "MunID"
        '
        'CollapsablePanel2
        '
        Me.CollapsablePanel2.AnimationRate = 20
        Me.CollapsablePanel2.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel2.Controls.Add(Me.TableLayoutPanel2)
        Me.CollapsablePanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel2.HeaderIndent = 0
        Me.CollapsablePanel2.HeaderText = "Part 1"
        Me.CollapsablePanel2.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel2.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel2.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel2.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel2.IsCollapsed = False
        Me.CollapsablePanel2.Name = "CollapsablePanel2"
        Me.CollapsablePanel2.ShowEffect = False
        Me.CollapsablePanel2.ShowHelp = False
        Me.CollapsablePanel2.Size = New System.Drawing.Size(880, 420)
        Me.CollapsablePanel2.TabIndex = 26
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L01NumericTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L02NumericTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L03NumericTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L04NumericTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L05NumericTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L06NumericTextBox, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L07NumericTextBox, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L08NumericTextBox, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L09NumericTextBox, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L10NumericTextBox, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_L11NumericTextBox, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L01NumericTextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L02NumericTextBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L03NumericTextBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L04NumericTextBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L05NumericTextBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L06NumericTextBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L07NumericTextBox, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L08NumericTextBox, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L09NumericTextBox, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L10NumericTextBox, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_L11NumericTextBox, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L01NumericTextBox, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L02NumericTextBox, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L03NumericTextBox, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L04NumericTextBox, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L05NumericTextBox, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L07NumericTextBox, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L08NumericTextBox, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L09NumericTextBox, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L10NumericTextBox, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C3_L11NumericTextBox, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L01NumericTextBox, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L02NumericTextBox, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L03NumericTextBox, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L04NumericTextBox, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L05NumericTextBox, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L06NumericTextBox, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L07NumericTextBox, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L08NumericTextBox, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L09NumericTextBox, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L10NumericTextBox, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C4_L11NumericTextBox, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L01NumericTextBox, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L02NumericTextBox, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L03NumericTextBox, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L04NumericTextBox, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L05NumericTextBox, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L06NumericTextBox, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L07NumericTextBox, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L08NumericTextBox, 5, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L09NumericTextBox, 5, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L10NumericTextBox, 5, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_L11NumericTextBox, 5, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L01NumericTextBox, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L02NumericTextBox, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L03NumericTextBox, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L04NumericTextBox, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L05NumericTextBox, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L06NumericTextBox, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L07NumericTextBox, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L08NumericTextBox, 6, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L09NumericTextBox, 6, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L10NumericTextBox, 6, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C6_L11NumericTextBox, 6, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L01NumericTextBox, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L02NumericTextBox, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L03NumericTextBox, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L04NumericTextBox, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L05NumericTextBox, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L06NumericTextBox, 7, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L07NumericTextBox, 7, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L08NumericTextBox, 7, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L09NumericTextBox, 7, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L10NumericTextBox, 7, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C7_L11NumericTextBox, 7, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C1_TotalNumericTextBox, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C2_TotalNumericTextBox, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.F48030_C5_TotalNumericTextBox, 5, 12)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 13
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.TabIndex = 27
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "(1) Amount paid"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "(2) Tax withheld"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "(3) Tax paid in advance"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "(4) Tax due (2)-(3)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "(5) Tax deposited"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "(6) Excess deposited"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "(7) Deficiency"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Line 1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Line 2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Line 3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Line 4"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Line 5"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Line 6"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Line 7"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label17.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Line 8"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Line 9"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Line 10"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Line 11"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "Total"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F48030_C1_L01NumericTextBox
        '
        Me.F48030_C1_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L01", True))
        Me.F48030_C1_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L01NumericTextBox.Name = "F48030_C1_L01NumericTextBox"
        Me.F48030_C1_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L01NumericTextBox.TabIndex = 47
        Me.F48030_C1_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L02NumericTextBox
        '
        Me.F48030_C1_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L02", True))
        Me.F48030_C1_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L02NumericTextBox.Name = "F48030_C1_L02NumericTextBox"
        Me.F48030_C1_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L02NumericTextBox.TabIndex = 48
        Me.F48030_C1_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L03NumericTextBox
        '
        Me.F48030_C1_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L03", True))
        Me.F48030_C1_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L03NumericTextBox.Name = "F48030_C1_L03NumericTextBox"
        Me.F48030_C1_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L03NumericTextBox.TabIndex = 49
        Me.F48030_C1_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L04NumericTextBox
        '
        Me.F48030_C1_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L04", True))
        Me.F48030_C1_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L04NumericTextBox.Name = "F48030_C1_L04NumericTextBox"
        Me.F48030_C1_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L04NumericTextBox.TabIndex = 50
        Me.F48030_C1_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L05NumericTextBox
        '
        Me.F48030_C1_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L05", True))
        Me.F48030_C1_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L05NumericTextBox.Name = "F48030_C1_L05NumericTextBox"
        Me.F48030_C1_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L05NumericTextBox.TabIndex = 51
        Me.F48030_C1_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L06NumericTextBox
        '
        Me.F48030_C1_L06NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L06", True))
        Me.F48030_C1_L06NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L06NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L06NumericTextBox.Name = "F48030_C1_L06NumericTextBox"
        Me.F48030_C1_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L06NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L06NumericTextBox.TabIndex = 52
        Me.F48030_C1_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L07NumericTextBox
        '
        Me.F48030_C1_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L07", True))
        Me.F48030_C1_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L07NumericTextBox.Name = "F48030_C1_L07NumericTextBox"
        Me.F48030_C1_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L07NumericTextBox.TabIndex = 53
        Me.F48030_C1_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L08NumericTextBox
        '
        Me.F48030_C1_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L08", True))
        Me.F48030_C1_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L08NumericTextBox.Name = "F48030_C1_L08NumericTextBox"
        Me.F48030_C1_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L08NumericTextBox.TabIndex = 54
        Me.F48030_C1_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L09NumericTextBox
        '
        Me.F48030_C1_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L09", True))
        Me.F48030_C1_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L09NumericTextBox.Name = "F48030_C1_L09NumericTextBox"
        Me.F48030_C1_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L09NumericTextBox.TabIndex = 55
        Me.F48030_C1_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L10NumericTextBox
        '
        Me.F48030_C1_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L10", True))
        Me.F48030_C1_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L10NumericTextBox.Name = "F48030_C1_L10NumericTextBox"
        Me.F48030_C1_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L10NumericTextBox.TabIndex = 56
        Me.F48030_C1_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C1_L11NumericTextBox
        '
        Me.F48030_C1_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C1_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_L11", True))
        Me.F48030_C1_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_L11NumericTextBox.Name = "F48030_C1_L11NumericTextBox"
        Me.F48030_C1_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_L11NumericTextBox.TabIndex = 57
        Me.F48030_C1_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L01NumericTextBox
        '
        Me.F48030_C2_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L01", True))
        Me.F48030_C2_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L01NumericTextBox.Name = "F48030_C2_L01NumericTextBox"
        Me.F48030_C2_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L01NumericTextBox.TabIndex = 58
        Me.F48030_C2_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L02NumericTextBox
        '
        Me.F48030_C2_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L02", True))
        Me.F48030_C2_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L02NumericTextBox.Name = "F48030_C2_L02NumericTextBox"
        Me.F48030_C2_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L02NumericTextBox.TabIndex = 59
        Me.F48030_C2_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L03NumericTextBox
        '
        Me.F48030_C2_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L03", True))
        Me.F48030_C2_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L03NumericTextBox.Name = "F48030_C2_L03NumericTextBox"
        Me.F48030_C2_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L03NumericTextBox.TabIndex = 60
        Me.F48030_C2_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L04NumericTextBox
        '
        Me.F48030_C2_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L04", True))
        Me.F48030_C2_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L04NumericTextBox.Name = "F48030_C2_L04NumericTextBox"
        Me.F48030_C2_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L04NumericTextBox.TabIndex = 61
        Me.F48030_C2_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L05NumericTextBox
        '
        Me.F48030_C2_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L05", True))
        Me.F48030_C2_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L05NumericTextBox.Name = "F48030_C2_L05NumericTextBox"
        Me.F48030_C2_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L05NumericTextBox.TabIndex = 62
        Me.F48030_C2_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L06NumericTextBox
        '
        Me.F48030_C2_L06NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L06", True))
        Me.F48030_C2_L06NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L06NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L06NumericTextBox.Name = "F48030_C2_L06NumericTextBox"
        Me.F48030_C2_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L06NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L06NumericTextBox.TabIndex = 63
        Me.F48030_C2_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L07NumericTextBox
        '
        Me.F48030_C2_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L07", True))
        Me.F48030_C2_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L07NumericTextBox.Name = "F48030_C2_L07NumericTextBox"
        Me.F48030_C2_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L07NumericTextBox.TabIndex = 64
        Me.F48030_C2_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L08NumericTextBox
        '
        Me.F48030_C2_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L08", True))
        Me.F48030_C2_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L08NumericTextBox.Name = "F48030_C2_L08NumericTextBox"
        Me.F48030_C2_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L08NumericTextBox.TabIndex = 65
        Me.F48030_C2_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L09NumericTextBox
        '
        Me.F48030_C2_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L09", True))
        Me.F48030_C2_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L09NumericTextBox.Name = "F48030_C2_L09NumericTextBox"
        Me.F48030_C2_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L09NumericTextBox.TabIndex = 66
        Me.F48030_C2_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L10NumericTextBox
        '
        Me.F48030_C2_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L10", True))
        Me.F48030_C2_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L10NumericTextBox.Name = "F48030_C2_L10NumericTextBox"
        Me.F48030_C2_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L10NumericTextBox.TabIndex = 67
        Me.F48030_C2_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C2_L11NumericTextBox
        '
        Me.F48030_C2_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C2_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_L11", True))
        Me.F48030_C2_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_L11NumericTextBox.Name = "F48030_C2_L11NumericTextBox"
        Me.F48030_C2_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_L11NumericTextBox.TabIndex = 68
        Me.F48030_C2_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L01NumericTextBox
        '
        Me.F48030_C3_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L01", True))
        Me.F48030_C3_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L01NumericTextBox.Name = "F48030_C3_L01NumericTextBox"
        Me.F48030_C3_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L01NumericTextBox.TabIndex = 69
        Me.F48030_C3_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L02NumericTextBox
        '
        Me.F48030_C3_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L02", True))
        Me.F48030_C3_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L02NumericTextBox.Name = "F48030_C3_L02NumericTextBox"
        Me.F48030_C3_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L02NumericTextBox.TabIndex = 70
        Me.F48030_C3_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L03NumericTextBox
        '
        Me.F48030_C3_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L03", True))
        Me.F48030_C3_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L03NumericTextBox.Name = "F48030_C3_L03NumericTextBox"
        Me.F48030_C3_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L03NumericTextBox.TabIndex = 71
        Me.F48030_C3_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L04NumericTextBox
        '
        Me.F48030_C3_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L04", True))
        Me.F48030_C3_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L04NumericTextBox.Name = "F48030_C3_L04NumericTextBox"
        Me.F48030_C3_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L04NumericTextBox.TabIndex = 72
        Me.F48030_C3_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L05NumericTextBox
        '
        Me.F48030_C3_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L05", True))
        Me.F48030_C3_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L05NumericTextBox.Name = "F48030_C3_L05NumericTextBox"
        Me.F48030_C3_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L05NumericTextBox.TabIndex = 73
        Me.F48030_C3_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L07NumericTextBox
        '
        Me.F48030_C3_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L07", True))
        Me.F48030_C3_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L07NumericTextBox.Name = "F48030_C3_L07NumericTextBox"
        Me.F48030_C3_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L07NumericTextBox.TabIndex = 74
        Me.F48030_C3_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L08NumericTextBox
        '
        Me.F48030_C3_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L08", True))
        Me.F48030_C3_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L08NumericTextBox.Name = "F48030_C3_L08NumericTextBox"
        Me.F48030_C3_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L08NumericTextBox.TabIndex = 75
        Me.F48030_C3_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L09NumericTextBox
        '
        Me.F48030_C3_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L09", True))
        Me.F48030_C3_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L09NumericTextBox.Name = "F48030_C3_L09NumericTextBox"
        Me.F48030_C3_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L09NumericTextBox.TabIndex = 76
        Me.F48030_C3_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L10NumericTextBox
        '
        Me.F48030_C3_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L10", True))
        Me.F48030_C3_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L10NumericTextBox.Name = "F48030_C3_L10NumericTextBox"
        Me.F48030_C3_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L10NumericTextBox.TabIndex = 77
        Me.F48030_C3_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C3_L11NumericTextBox
        '
        Me.F48030_C3_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C3_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C3_L11", True))
        Me.F48030_C3_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C3_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C3_L11NumericTextBox.Name = "F48030_C3_L11NumericTextBox"
        Me.F48030_C3_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C3_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C3_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C3_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C3_L11NumericTextBox.TabIndex = 78
        Me.F48030_C3_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C4_L01NumericTextBox
        '
        Me.F48030_C4_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L01", True))
        Me.F48030_C4_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L01NumericTextBox.Name = "F48030_C4_L01NumericTextBox"
        Me.F48030_C4_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L01NumericTextBox.TabIndex = 79
        Me.F48030_C4_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L01NumericTextBox.ReadOnly = True
        Me.F48030_C4_L01NumericTextBox.TabStop = False
        '
        'F48030_C4_L02NumericTextBox
        '
        Me.F48030_C4_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L02", True))
        Me.F48030_C4_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L02NumericTextBox.Name = "F48030_C4_L02NumericTextBox"
        Me.F48030_C4_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L02NumericTextBox.TabIndex = 80
        Me.F48030_C4_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L02NumericTextBox.ReadOnly = True
        Me.F48030_C4_L02NumericTextBox.TabStop = False
        '
        'F48030_C4_L03NumericTextBox
        '
        Me.F48030_C4_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L03", True))
        Me.F48030_C4_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L03NumericTextBox.Name = "F48030_C4_L03NumericTextBox"
        Me.F48030_C4_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L03NumericTextBox.TabIndex = 81
        Me.F48030_C4_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L03NumericTextBox.ReadOnly = True
        Me.F48030_C4_L03NumericTextBox.TabStop = False
        '
        'F48030_C4_L04NumericTextBox
        '
        Me.F48030_C4_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L04", True))
        Me.F48030_C4_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L04NumericTextBox.Name = "F48030_C4_L04NumericTextBox"
        Me.F48030_C4_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L04NumericTextBox.TabIndex = 82
        Me.F48030_C4_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L04NumericTextBox.ReadOnly = True
        Me.F48030_C4_L04NumericTextBox.TabStop = False
        '
        'F48030_C4_L05NumericTextBox
        '
        Me.F48030_C4_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L05", True))
        Me.F48030_C4_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L05NumericTextBox.Name = "F48030_C4_L05NumericTextBox"
        Me.F48030_C4_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L05NumericTextBox.TabIndex = 83
        Me.F48030_C4_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L05NumericTextBox.ReadOnly = True
        Me.F48030_C4_L05NumericTextBox.TabStop = False
        '
        'F48030_C4_L06NumericTextBox
        '
        Me.F48030_C4_L06NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L06", True))
        Me.F48030_C4_L06NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L06NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L06NumericTextBox.Name = "F48030_C4_L06NumericTextBox"
        Me.F48030_C4_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L06NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L06NumericTextBox.TabIndex = 84
        Me.F48030_C4_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L06NumericTextBox.ReadOnly = True
        Me.F48030_C4_L06NumericTextBox.TabStop = False
        '
        'F48030_C4_L07NumericTextBox
        '
        Me.F48030_C4_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L07", True))
        Me.F48030_C4_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L07NumericTextBox.Name = "F48030_C4_L07NumericTextBox"
        Me.F48030_C4_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L07NumericTextBox.TabIndex = 85
        Me.F48030_C4_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L07NumericTextBox.ReadOnly = True
        Me.F48030_C4_L07NumericTextBox.TabStop = False
        '
        'F48030_C4_L08NumericTextBox
        '
        Me.F48030_C4_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L08", True))
        Me.F48030_C4_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L08NumericTextBox.Name = "F48030_C4_L08NumericTextBox"
        Me.F48030_C4_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L08NumericTextBox.TabIndex = 86
        Me.F48030_C4_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L08NumericTextBox.ReadOnly = True
        Me.F48030_C4_L08NumericTextBox.TabStop = False
        '
        'F48030_C4_L09NumericTextBox
        '
        Me.F48030_C4_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L09", True))
        Me.F48030_C4_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L09NumericTextBox.Name = "F48030_C4_L09NumericTextBox"
        Me.F48030_C4_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L09NumericTextBox.TabIndex = 87
        Me.F48030_C4_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L09NumericTextBox.ReadOnly = True
        Me.F48030_C4_L09NumericTextBox.TabStop = False
        '
        'F48030_C4_L10NumericTextBox
        '
        Me.F48030_C4_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L10", True))
        Me.F48030_C4_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L10NumericTextBox.Name = "F48030_C4_L10NumericTextBox"
        Me.F48030_C4_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L10NumericTextBox.TabIndex = 88
        Me.F48030_C4_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L10NumericTextBox.ReadOnly = True
        Me.F48030_C4_L10NumericTextBox.TabStop = False
        '
        'F48030_C4_L11NumericTextBox
        '
        Me.F48030_C4_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C4_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C4_L11", True))
        Me.F48030_C4_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C4_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C4_L11NumericTextBox.Name = "F48030_C4_L11NumericTextBox"
        Me.F48030_C4_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C4_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C4_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C4_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C4_L11NumericTextBox.TabIndex = 89
        Me.F48030_C4_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C4_L11NumericTextBox.ReadOnly = True
        Me.F48030_C4_L11NumericTextBox.TabStop = False
        '
        'F48030_C5_L01NumericTextBox
        '
        Me.F48030_C5_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L01", True))
        Me.F48030_C5_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L01NumericTextBox.Name = "F48030_C5_L01NumericTextBox"
        Me.F48030_C5_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L01NumericTextBox.TabIndex = 90
        Me.F48030_C5_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L02NumericTextBox
        '
        Me.F48030_C5_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L02", True))
        Me.F48030_C5_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L02NumericTextBox.Name = "F48030_C5_L02NumericTextBox"
        Me.F48030_C5_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L02NumericTextBox.TabIndex = 91
        Me.F48030_C5_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L03NumericTextBox
        '
        Me.F48030_C5_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L03", True))
        Me.F48030_C5_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L03NumericTextBox.Name = "F48030_C5_L03NumericTextBox"
        Me.F48030_C5_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L03NumericTextBox.TabIndex = 92
        Me.F48030_C5_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L04NumericTextBox
        '
        Me.F48030_C5_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L04", True))
        Me.F48030_C5_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L04NumericTextBox.Name = "F48030_C5_L04NumericTextBox"
        Me.F48030_C5_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L04NumericTextBox.TabIndex = 93
        Me.F48030_C5_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L05NumericTextBox
        '
        Me.F48030_C5_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L05", True))
        Me.F48030_C5_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L05NumericTextBox.Name = "F48030_C5_L05NumericTextBox"
        Me.F48030_C5_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L05NumericTextBox.TabIndex = 94
        Me.F48030_C5_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L06NumericTextBox
        '
        Me.F48030_C5_L06NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L06", True))
        Me.F48030_C5_L06NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L06NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L06NumericTextBox.Name = "F48030_C5_L06NumericTextBox"
        Me.F48030_C5_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L06NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L06NumericTextBox.TabIndex = 95
        Me.F48030_C5_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L07NumericTextBox
        '
        Me.F48030_C5_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L07", True))
        Me.F48030_C5_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L07NumericTextBox.Name = "F48030_C5_L07NumericTextBox"
        Me.F48030_C5_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L07NumericTextBox.TabIndex = 96
        Me.F48030_C5_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L08NumericTextBox
        '
        Me.F48030_C5_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L08", True))
        Me.F48030_C5_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L08NumericTextBox.Name = "F48030_C5_L08NumericTextBox"
        Me.F48030_C5_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L08NumericTextBox.TabIndex = 97
        Me.F48030_C5_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L09NumericTextBox
        '
        Me.F48030_C5_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L09", True))
        Me.F48030_C5_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L09NumericTextBox.Name = "F48030_C5_L09NumericTextBox"
        Me.F48030_C5_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L09NumericTextBox.TabIndex = 98
        Me.F48030_C5_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L10NumericTextBox
        '
        Me.F48030_C5_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L10", True))
        Me.F48030_C5_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L10NumericTextBox.Name = "F48030_C5_L10NumericTextBox"
        Me.F48030_C5_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L10NumericTextBox.TabIndex = 99
        Me.F48030_C5_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C5_L11NumericTextBox
        '
        Me.F48030_C5_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C5_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_L11", True))
        Me.F48030_C5_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_L11NumericTextBox.Name = "F48030_C5_L11NumericTextBox"
        Me.F48030_C5_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_L11NumericTextBox.TabIndex = 100
        Me.F48030_C5_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F48030_C6_L01NumericTextBox
        '
        Me.F48030_C6_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L01", True))
        Me.F48030_C6_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L01NumericTextBox.Name = "F48030_C6_L01NumericTextBox"
        Me.F48030_C6_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L01NumericTextBox.TabIndex = 101
        Me.F48030_C6_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L01NumericTextBox.ReadOnly = True
        Me.F48030_C6_L01NumericTextBox.TabStop = False
        '
        'F48030_C6_L02NumericTextBox
        '
        Me.F48030_C6_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L02", True))
        Me.F48030_C6_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L02NumericTextBox.Name = "F48030_C6_L02NumericTextBox"
        Me.F48030_C6_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L02NumericTextBox.TabIndex = 102
        Me.F48030_C6_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L02NumericTextBox.ReadOnly = True
        Me.F48030_C6_L02NumericTextBox.TabStop = False
        '
        'F48030_C6_L03NumericTextBox
        '
        Me.F48030_C6_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L03", True))
        Me.F48030_C6_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L03NumericTextBox.Name = "F48030_C6_L03NumericTextBox"
        Me.F48030_C6_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L03NumericTextBox.TabIndex = 103
        Me.F48030_C6_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L03NumericTextBox.ReadOnly = True
        Me.F48030_C6_L03NumericTextBox.TabStop = False
        '
        'F48030_C6_L04NumericTextBox
        '
        Me.F48030_C6_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L04", True))
        Me.F48030_C6_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L04NumericTextBox.Name = "F48030_C6_L04NumericTextBox"
        Me.F48030_C6_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L04NumericTextBox.TabIndex = 104
        Me.F48030_C6_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L04NumericTextBox.ReadOnly = True
        Me.F48030_C6_L04NumericTextBox.TabStop = False
        '
        'F48030_C6_L05NumericTextBox
        '
        Me.F48030_C6_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L05", True))
        Me.F48030_C6_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L05NumericTextBox.Name = "F48030_C6_L05NumericTextBox"
        Me.F48030_C6_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L05NumericTextBox.TabIndex = 105
        Me.F48030_C6_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L05NumericTextBox.ReadOnly = True
        Me.F48030_C6_L05NumericTextBox.TabStop = False
        '
        'F48030_C6_L06NumericTextBox
        '
        Me.F48030_C6_L06NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L06", True))
        Me.F48030_C6_L06NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L06NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L06NumericTextBox.Name = "F48030_C6_L06NumericTextBox"
        Me.F48030_C6_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L06NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L06NumericTextBox.TabIndex = 106
        Me.F48030_C6_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L06NumericTextBox.ReadOnly = True
        Me.F48030_C6_L06NumericTextBox.TabStop = False
        '
        'F48030_C6_L07NumericTextBox
        '
        Me.F48030_C6_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L07", True))
        Me.F48030_C6_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L07NumericTextBox.Name = "F48030_C6_L07NumericTextBox"
        Me.F48030_C6_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L07NumericTextBox.TabIndex = 107
        Me.F48030_C6_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L07NumericTextBox.ReadOnly = True
        Me.F48030_C6_L07NumericTextBox.TabStop = False
        '
        'F48030_C6_L08NumericTextBox
        '
        Me.F48030_C6_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L08", True))
        Me.F48030_C6_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L08NumericTextBox.Name = "F48030_C6_L08NumericTextBox"
        Me.F48030_C6_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L08NumericTextBox.TabIndex = 108
        Me.F48030_C6_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L08NumericTextBox.ReadOnly = True
        Me.F48030_C6_L08NumericTextBox.TabStop = False
        '
        'F48030_C6_L09NumericTextBox
        '
        Me.F48030_C6_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L09", True))
        Me.F48030_C6_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L09NumericTextBox.Name = "F48030_C6_L09NumericTextBox"
        Me.F48030_C6_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L09NumericTextBox.TabIndex = 109
        Me.F48030_C6_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L09NumericTextBox.ReadOnly = True
        Me.F48030_C6_L09NumericTextBox.TabStop = False
        '
        'F48030_C6_L10NumericTextBox
        '
        Me.F48030_C6_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L10", True))
        Me.F48030_C6_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L10NumericTextBox.Name = "F48030_C6_L10NumericTextBox"
        Me.F48030_C6_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L10NumericTextBox.TabIndex = 110
        Me.F48030_C6_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L10NumericTextBox.ReadOnly = True
        Me.F48030_C6_L10NumericTextBox.TabStop = False
        '
        'F48030_C6_L11NumericTextBox
        '
        Me.F48030_C6_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C6_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C6_L11", True))
        Me.F48030_C6_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C6_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C6_L11NumericTextBox.Name = "F48030_C6_L11NumericTextBox"
        Me.F48030_C6_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C6_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C6_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C6_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C6_L11NumericTextBox.TabIndex = 111
        Me.F48030_C6_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C6_L11NumericTextBox.ReadOnly = True
        Me.F48030_C6_L11NumericTextBox.TabStop = False
        '
        'F48030_C7_L01NumericTextBox
        '
        Me.F48030_C7_L01NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L01", True))
        Me.F48030_C7_L01NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L01NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L01NumericTextBox.Name = "F48030_C7_L01NumericTextBox"
        Me.F48030_C7_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L01NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L01NumericTextBox.TabIndex = 112
        Me.F48030_C7_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L01NumericTextBox.ReadOnly = True
        Me.F48030_C7_L01NumericTextBox.TabStop = False
        '
        'F48030_C7_L02NumericTextBox
        '
        Me.F48030_C7_L02NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L02", True))
        Me.F48030_C7_L02NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L02NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L02NumericTextBox.Name = "F48030_C7_L02NumericTextBox"
        Me.F48030_C7_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L02NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L02NumericTextBox.TabIndex = 113
        Me.F48030_C7_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L02NumericTextBox.ReadOnly = True
        Me.F48030_C7_L02NumericTextBox.TabStop = False
        '
        'F48030_C7_L03NumericTextBox
        '
        Me.F48030_C7_L03NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L03", True))
        Me.F48030_C7_L03NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L03NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L03NumericTextBox.Name = "F48030_C7_L03NumericTextBox"
        Me.F48030_C7_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L03NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L03NumericTextBox.TabIndex = 114
        Me.F48030_C7_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L03NumericTextBox.ReadOnly = True
        Me.F48030_C7_L03NumericTextBox.TabStop = False
        '
        'F48030_C7_L04NumericTextBox
        '
        Me.F48030_C7_L04NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L04", True))
        Me.F48030_C7_L04NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L04NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L04NumericTextBox.Name = "F48030_C7_L04NumericTextBox"
        Me.F48030_C7_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L04NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L04NumericTextBox.TabIndex = 115
        Me.F48030_C7_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L04NumericTextBox.ReadOnly = True
        Me.F48030_C7_L04NumericTextBox.TabStop = False
        '
        'F48030_C7_L05NumericTextBox
        '
        Me.F48030_C7_L05NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L05", True))
        Me.F48030_C7_L05NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L05NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L05NumericTextBox.Name = "F48030_C7_L05NumericTextBox"
        Me.F48030_C7_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L05NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L05NumericTextBox.TabIndex = 116
        Me.F48030_C7_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L05NumericTextBox.ReadOnly = True
        Me.F48030_C7_L05NumericTextBox.TabStop = False
        '
        'F48030_C7_L06NumericTextBox
        '
        Me.F48030_C7_L06NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L06", True))
        Me.F48030_C7_L06NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L06NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L06NumericTextBox.Name = "F48030_C7_L06NumericTextBox"
        Me.F48030_C7_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L06NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L06NumericTextBox.TabIndex = 117
        Me.F48030_C7_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L06NumericTextBox.ReadOnly = True
        Me.F48030_C7_L06NumericTextBox.TabStop = False
        '
        'F48030_C7_L07NumericTextBox
        '
        Me.F48030_C7_L07NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L07", True))
        Me.F48030_C7_L07NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L07NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L07NumericTextBox.Name = "F48030_C7_L07NumericTextBox"
        Me.F48030_C7_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L07NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L07NumericTextBox.TabIndex = 118
        Me.F48030_C7_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L07NumericTextBox.ReadOnly = True
        Me.F48030_C7_L07NumericTextBox.TabStop = False
        '
        'F48030_C7_L08NumericTextBox
        '
        Me.F48030_C7_L08NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L08", True))
        Me.F48030_C7_L08NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L08NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L08NumericTextBox.Name = "F48030_C7_L08NumericTextBox"
        Me.F48030_C7_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L08NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L08NumericTextBox.TabIndex = 119
        Me.F48030_C7_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L08NumericTextBox.ReadOnly = True
        Me.F48030_C7_L08NumericTextBox.TabStop = False
        '
        'F48030_C7_L09NumericTextBox
        '
        Me.F48030_C7_L09NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L09", True))
        Me.F48030_C7_L09NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L09NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L09NumericTextBox.Name = "F48030_C7_L09NumericTextBox"
        Me.F48030_C7_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L09NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L09NumericTextBox.TabIndex = 120
        Me.F48030_C7_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L09NumericTextBox.ReadOnly = True
        Me.F48030_C7_L09NumericTextBox.TabStop = False
        '
        'F48030_C7_L10NumericTextBox
        '
        Me.F48030_C7_L10NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L10", True))
        Me.F48030_C7_L10NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L10NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L10NumericTextBox.Name = "F48030_C7_L10NumericTextBox"
        Me.F48030_C7_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L10NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L10NumericTextBox.TabIndex = 121
        Me.F48030_C7_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L10NumericTextBox.ReadOnly = True
        Me.F48030_C7_L10NumericTextBox.TabStop = False
        '
        'F48030_C7_L11NumericTextBox
        '
        Me.F48030_C7_L11NumericTextBox.AllowNegatives = True
        Me.F48030_C7_L11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C7_L11", True))
        Me.F48030_C7_L11NumericTextBox.DecimalPlaces = 2
        Me.F48030_C7_L11NumericTextBox.DisplayAllDecimals = True
        Me.F48030_C7_L11NumericTextBox.Name = "F48030_C7_L11NumericTextBox"
        Me.F48030_C7_L11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C7_L11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C7_L11NumericTextBox.ShowNegativeColor = True
        Me.F48030_C7_L11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C7_L11NumericTextBox.TabIndex = 122
        Me.F48030_C7_L11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C7_L11NumericTextBox.ReadOnly = True
        Me.F48030_C7_L11NumericTextBox.TabStop = False
        '
        'F48030_C1_TotalNumericTextBox
        '
        Me.F48030_C1_TotalNumericTextBox.AllowNegatives = True
        Me.F48030_C1_TotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C1_Total", True))
        Me.F48030_C1_TotalNumericTextBox.DecimalPlaces = 2
        Me.F48030_C1_TotalNumericTextBox.DisplayAllDecimals = True
        Me.F48030_C1_TotalNumericTextBox.Name = "F48030_C1_TotalNumericTextBox"
        Me.F48030_C1_TotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C1_TotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C1_TotalNumericTextBox.ShowNegativeColor = True
        Me.F48030_C1_TotalNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C1_TotalNumericTextBox.TabIndex = 123
        Me.F48030_C1_TotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C1_TotalNumericTextBox.ReadOnly = True
        Me.F48030_C1_TotalNumericTextBox.TabStop = False
        '
        'F48030_C2_TotalNumericTextBox
        '
        Me.F48030_C2_TotalNumericTextBox.AllowNegatives = True
        Me.F48030_C2_TotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C2_Total", True))
        Me.F48030_C2_TotalNumericTextBox.DecimalPlaces = 2
        Me.F48030_C2_TotalNumericTextBox.DisplayAllDecimals = True
        Me.F48030_C2_TotalNumericTextBox.Name = "F48030_C2_TotalNumericTextBox"
        Me.F48030_C2_TotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C2_TotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C2_TotalNumericTextBox.ShowNegativeColor = True
        Me.F48030_C2_TotalNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C2_TotalNumericTextBox.TabIndex = 124
        Me.F48030_C2_TotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C2_TotalNumericTextBox.ReadOnly = True
        Me.F48030_C2_TotalNumericTextBox.TabStop = False
        '
        'F48030_C5_TotalNumericTextBox
        '
        Me.F48030_C5_TotalNumericTextBox.AllowNegatives = True
        Me.F48030_C5_TotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIBindingSource, "F48030_C5_Total", True))
        Me.F48030_C5_TotalNumericTextBox.DecimalPlaces = 2
        Me.F48030_C5_TotalNumericTextBox.DisplayAllDecimals = True
        Me.F48030_C5_TotalNumericTextBox.Name = "F48030_C5_TotalNumericTextBox"
        Me.F48030_C5_TotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F48030_C5_TotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F48030_C5_TotalNumericTextBox.ShowNegativeColor = True
        Me.F48030_C5_TotalNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.F48030_C5_TotalNumericTextBox.TabIndex = 125
        Me.F48030_C5_TotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.F48030_C5_TotalNumericTextBox.ReadOnly = True
        Me.F48030_C5_TotalNumericTextBox.TabStop = False
        '
        'CollapsablePanel3
        '
        Me.CollapsablePanel3.AnimationRate = 20
        Me.CollapsablePanel3.BackColor = System.Drawing.Color.Transparent
        Me.CollapsablePanel3.Controls.Add(Me.TableLayoutPanel3)
        Me.CollapsablePanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel3.HeaderIndent = 0
        Me.CollapsablePanel3.HeaderText = "Part 2 - Relation of Deposits and Tax Withheld"
        Me.CollapsablePanel3.HeadingBackColor = System.Drawing.SystemColors.Control
        Me.CollapsablePanel3.HeadingFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollapsablePanel3.HeadingForeColor = System.Drawing.SystemColors.ControlText
        Me.CollapsablePanel3.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel3.IsCollapsed = False
        Me.CollapsablePanel3.Name = "CollapsablePanel3"
        Me.CollapsablePanel3.ShowEffect = False
        Me.CollapsablePanel3.ShowHelp = False
        Me.CollapsablePanel3.Size = New System.Drawing.Size(880, 490)
        Me.CollapsablePanel3.TabIndex = 126
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label22, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label23, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label24, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label36, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid01NumericTextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid02NumericTextBox, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid03NumericTextBox, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid04NumericTextBox, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid05NumericTextBox, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid06NumericTextBox, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid07NumericTextBox, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid08NumericTextBox, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid09NumericTextBox, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid10NumericTextBox, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid11NumericTextBox, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid12NumericTextBox, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaidTotalNumericTextBox, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith01NumericTextBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith02NumericTextBox, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith03NumericTextBox, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith04NumericTextBox, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith05NumericTextBox, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith06NumericTextBox, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith07NumericTextBox, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith08NumericTextBox, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith09NumericTextBox, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith10NumericTextBox, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith11NumericTextBox, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith12NumericTextBox, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWithTotalNumericTextBox, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep01NumericTextBox, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep02NumericTextBox, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep03NumericTextBox, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep04NumericTextBox, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep05NumericTextBox, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep06NumericTextBox, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep07NumericTextBox, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep08NumericTextBox, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep09NumericTextBox, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep10NumericTextBox, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep11NumericTextBox, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep12NumericTextBox, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDepTotalNumericTextBox, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff01NumericTextBox, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff02NumericTextBox, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff03NumericTextBox, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff04NumericTextBox, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff05NumericTextBox, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff06NumericTextBox, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff07NumericTextBox, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff08NumericTextBox, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff09NumericTextBox, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff10NumericTextBox, 4, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff11NumericTextBox, 4, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff12NumericTextBox, 4, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.AmountToPaidNumericTextBox, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.CreditForwardNumericTextBox, 2, 14)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 15
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.TabIndex = 127
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Left
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 128
        Me.Label22.Text = "Amount paid"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 129
        Me.Label23.Text = "Tax withheld"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 130
        Me.Label24.Text = "Tax deposited"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 131
        Me.Label25.Text = "Difference"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.AutoSize = True
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 132
        Me.Label26.Text = "January"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label27.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 133
        Me.Label27.Text = "February"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 134
        Me.Label28.Text = "March"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label29.AutoSize = True
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 135
        Me.Label29.Text = "April"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label30.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 136
        Me.Label30.Text = "May"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label31.AutoSize = True
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 137
        Me.Label31.Text = "June"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label32.AutoSize = True
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 138
        Me.Label32.Text = "July"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label33.AutoSize = True
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 139
        Me.Label33.Text = "August"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label34.AutoSize = True
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 140
        Me.Label34.Text = "September"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label35.AutoSize = True
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 141
        Me.Label35.Text = "October"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label36.AutoSize = True
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 142
        Me.Label36.Text = "November"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 143
        Me.Label37.Text = "December"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label38.AutoSize = True
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 144
        Me.Label38.Text = "Total"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label39.AutoSize = True
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 145
        Me.Label39.Text = "Amount to pay / Credit forward"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxPaid01NumericTextBox
        '
        Me.TaxPaid01NumericTextBox.AllowNegatives = True
        Me.TaxPaid01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid01", True))
        Me.TaxPaid01NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid01NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid01NumericTextBox.Name = "TaxPaid01NumericTextBox"
        Me.TaxPaid01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid01NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid01NumericTextBox.TabIndex = 146
        Me.TaxPaid01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid02NumericTextBox
        '
        Me.TaxPaid02NumericTextBox.AllowNegatives = True
        Me.TaxPaid02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid02", True))
        Me.TaxPaid02NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid02NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid02NumericTextBox.Name = "TaxPaid02NumericTextBox"
        Me.TaxPaid02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid02NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid02NumericTextBox.TabIndex = 147
        Me.TaxPaid02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid03NumericTextBox
        '
        Me.TaxPaid03NumericTextBox.AllowNegatives = True
        Me.TaxPaid03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid03", True))
        Me.TaxPaid03NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid03NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid03NumericTextBox.Name = "TaxPaid03NumericTextBox"
        Me.TaxPaid03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid03NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid03NumericTextBox.TabIndex = 148
        Me.TaxPaid03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid04NumericTextBox
        '
        Me.TaxPaid04NumericTextBox.AllowNegatives = True
        Me.TaxPaid04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid04", True))
        Me.TaxPaid04NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid04NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid04NumericTextBox.Name = "TaxPaid04NumericTextBox"
        Me.TaxPaid04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid04NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid04NumericTextBox.TabIndex = 149
        Me.TaxPaid04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid05NumericTextBox
        '
        Me.TaxPaid05NumericTextBox.AllowNegatives = True
        Me.TaxPaid05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid05", True))
        Me.TaxPaid05NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid05NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid05NumericTextBox.Name = "TaxPaid05NumericTextBox"
        Me.TaxPaid05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid05NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid05NumericTextBox.TabIndex = 150
        Me.TaxPaid05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid06NumericTextBox
        '
        Me.TaxPaid06NumericTextBox.AllowNegatives = True
        Me.TaxPaid06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid06", True))
        Me.TaxPaid06NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid06NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid06NumericTextBox.Name = "TaxPaid06NumericTextBox"
        Me.TaxPaid06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid06NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid06NumericTextBox.TabIndex = 151
        Me.TaxPaid06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid07NumericTextBox
        '
        Me.TaxPaid07NumericTextBox.AllowNegatives = True
        Me.TaxPaid07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid07", True))
        Me.TaxPaid07NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid07NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid07NumericTextBox.Name = "TaxPaid07NumericTextBox"
        Me.TaxPaid07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid07NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid07NumericTextBox.TabIndex = 152
        Me.TaxPaid07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid08NumericTextBox
        '
        Me.TaxPaid08NumericTextBox.AllowNegatives = True
        Me.TaxPaid08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid08", True))
        Me.TaxPaid08NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid08NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid08NumericTextBox.Name = "TaxPaid08NumericTextBox"
        Me.TaxPaid08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid08NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid08NumericTextBox.TabIndex = 153
        Me.TaxPaid08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid09NumericTextBox
        '
        Me.TaxPaid09NumericTextBox.AllowNegatives = True
        Me.TaxPaid09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid09", True))
        Me.TaxPaid09NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid09NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid09NumericTextBox.Name = "TaxPaid09NumericTextBox"
        Me.TaxPaid09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid09NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid09NumericTextBox.TabIndex = 154
        Me.TaxPaid09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid10NumericTextBox
        '
        Me.TaxPaid10NumericTextBox.AllowNegatives = True
        Me.TaxPaid10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid10", True))
        Me.TaxPaid10NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid10NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid10NumericTextBox.Name = "TaxPaid10NumericTextBox"
        Me.TaxPaid10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid10NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid10NumericTextBox.TabIndex = 155
        Me.TaxPaid10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid11NumericTextBox
        '
        Me.TaxPaid11NumericTextBox.AllowNegatives = True
        Me.TaxPaid11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid11", True))
        Me.TaxPaid11NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid11NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid11NumericTextBox.Name = "TaxPaid11NumericTextBox"
        Me.TaxPaid11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid11NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid11NumericTextBox.TabIndex = 156
        Me.TaxPaid11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid12NumericTextBox
        '
        Me.TaxPaid12NumericTextBox.AllowNegatives = True
        Me.TaxPaid12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaid12", True))
        Me.TaxPaid12NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid12NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid12NumericTextBox.Name = "TaxPaid12NumericTextBox"
        Me.TaxPaid12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid12NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid12NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaid12NumericTextBox.TabIndex = 157
        Me.TaxPaid12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaidTotalNumericTextBox
        '
        Me.TaxPaidTotalNumericTextBox.AllowNegatives = True
        Me.TaxPaidTotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxPaidTotal", True))
        Me.TaxPaidTotalNumericTextBox.DecimalPlaces = 2
        Me.TaxPaidTotalNumericTextBox.DisplayAllDecimals = True
        Me.TaxPaidTotalNumericTextBox.Name = "TaxPaidTotalNumericTextBox"
        Me.TaxPaidTotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaidTotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaidTotalNumericTextBox.ShowNegativeColor = True
        Me.TaxPaidTotalNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxPaidTotalNumericTextBox.TabIndex = 158
        Me.TaxPaidTotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TaxPaidTotalNumericTextBox.ReadOnly = True
        Me.TaxPaidTotalNumericTextBox.TabStop = False
        '
        'TaxWith01NumericTextBox
        '
        Me.TaxWith01NumericTextBox.AllowNegatives = True
        Me.TaxWith01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith01", True))
        Me.TaxWith01NumericTextBox.DecimalPlaces = 2
        Me.TaxWith01NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith01NumericTextBox.Name = "TaxWith01NumericTextBox"
        Me.TaxWith01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith01NumericTextBox.ShowNegativeColor = True
        Me.TaxWith01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith01NumericTextBox.TabIndex = 159
        Me.TaxWith01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith02NumericTextBox
        '
        Me.TaxWith02NumericTextBox.AllowNegatives = True
        Me.TaxWith02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith02", True))
        Me.TaxWith02NumericTextBox.DecimalPlaces = 2
        Me.TaxWith02NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith02NumericTextBox.Name = "TaxWith02NumericTextBox"
        Me.TaxWith02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith02NumericTextBox.ShowNegativeColor = True
        Me.TaxWith02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith02NumericTextBox.TabIndex = 160
        Me.TaxWith02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith03NumericTextBox
        '
        Me.TaxWith03NumericTextBox.AllowNegatives = True
        Me.TaxWith03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith03", True))
        Me.TaxWith03NumericTextBox.DecimalPlaces = 2
        Me.TaxWith03NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith03NumericTextBox.Name = "TaxWith03NumericTextBox"
        Me.TaxWith03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith03NumericTextBox.ShowNegativeColor = True
        Me.TaxWith03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith03NumericTextBox.TabIndex = 161
        Me.TaxWith03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith04NumericTextBox
        '
        Me.TaxWith04NumericTextBox.AllowNegatives = True
        Me.TaxWith04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith04", True))
        Me.TaxWith04NumericTextBox.DecimalPlaces = 2
        Me.TaxWith04NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith04NumericTextBox.Name = "TaxWith04NumericTextBox"
        Me.TaxWith04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith04NumericTextBox.ShowNegativeColor = True
        Me.TaxWith04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith04NumericTextBox.TabIndex = 162
        Me.TaxWith04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith05NumericTextBox
        '
        Me.TaxWith05NumericTextBox.AllowNegatives = True
        Me.TaxWith05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith05", True))
        Me.TaxWith05NumericTextBox.DecimalPlaces = 2
        Me.TaxWith05NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith05NumericTextBox.Name = "TaxWith05NumericTextBox"
        Me.TaxWith05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith05NumericTextBox.ShowNegativeColor = True
        Me.TaxWith05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith05NumericTextBox.TabIndex = 163
        Me.TaxWith05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith06NumericTextBox
        '
        Me.TaxWith06NumericTextBox.AllowNegatives = True
        Me.TaxWith06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith06", True))
        Me.TaxWith06NumericTextBox.DecimalPlaces = 2
        Me.TaxWith06NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith06NumericTextBox.Name = "TaxWith06NumericTextBox"
        Me.TaxWith06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith06NumericTextBox.ShowNegativeColor = True
        Me.TaxWith06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith06NumericTextBox.TabIndex = 164
        Me.TaxWith06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith07NumericTextBox
        '
        Me.TaxWith07NumericTextBox.AllowNegatives = True
        Me.TaxWith07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith07", True))
        Me.TaxWith07NumericTextBox.DecimalPlaces = 2
        Me.TaxWith07NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith07NumericTextBox.Name = "TaxWith07NumericTextBox"
        Me.TaxWith07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith07NumericTextBox.ShowNegativeColor = True
        Me.TaxWith07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith07NumericTextBox.TabIndex = 165
        Me.TaxWith07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith08NumericTextBox
        '
        Me.TaxWith08NumericTextBox.AllowNegatives = True
        Me.TaxWith08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith08", True))
        Me.TaxWith08NumericTextBox.DecimalPlaces = 2
        Me.TaxWith08NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith08NumericTextBox.Name = "TaxWith08NumericTextBox"
        Me.TaxWith08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith08NumericTextBox.ShowNegativeColor = True
        Me.TaxWith08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith08NumericTextBox.TabIndex = 166
        Me.TaxWith08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith09NumericTextBox
        '
        Me.TaxWith09NumericTextBox.AllowNegatives = True
        Me.TaxWith09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith09", True))
        Me.TaxWith09NumericTextBox.DecimalPlaces = 2
        Me.TaxWith09NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith09NumericTextBox.Name = "TaxWith09NumericTextBox"
        Me.TaxWith09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith09NumericTextBox.ShowNegativeColor = True
        Me.TaxWith09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith09NumericTextBox.TabIndex = 167
        Me.TaxWith09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith10NumericTextBox
        '
        Me.TaxWith10NumericTextBox.AllowNegatives = True
        Me.TaxWith10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith10", True))
        Me.TaxWith10NumericTextBox.DecimalPlaces = 2
        Me.TaxWith10NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith10NumericTextBox.Name = "TaxWith10NumericTextBox"
        Me.TaxWith10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith10NumericTextBox.ShowNegativeColor = True
        Me.TaxWith10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith10NumericTextBox.TabIndex = 168
        Me.TaxWith10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith11NumericTextBox
        '
        Me.TaxWith11NumericTextBox.AllowNegatives = True
        Me.TaxWith11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith11", True))
        Me.TaxWith11NumericTextBox.DecimalPlaces = 2
        Me.TaxWith11NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith11NumericTextBox.Name = "TaxWith11NumericTextBox"
        Me.TaxWith11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith11NumericTextBox.ShowNegativeColor = True
        Me.TaxWith11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith11NumericTextBox.TabIndex = 169
        Me.TaxWith11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith12NumericTextBox
        '
        Me.TaxWith12NumericTextBox.AllowNegatives = True
        Me.TaxWith12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWith12", True))
        Me.TaxWith12NumericTextBox.DecimalPlaces = 2
        Me.TaxWith12NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith12NumericTextBox.Name = "TaxWith12NumericTextBox"
        Me.TaxWith12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith12NumericTextBox.ShowNegativeColor = True
        Me.TaxWith12NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWith12NumericTextBox.TabIndex = 170
        Me.TaxWith12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWithTotalNumericTextBox
        '
        Me.TaxWithTotalNumericTextBox.AllowNegatives = True
        Me.TaxWithTotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxWithTotal", True))
        Me.TaxWithTotalNumericTextBox.DecimalPlaces = 2
        Me.TaxWithTotalNumericTextBox.DisplayAllDecimals = True
        Me.TaxWithTotalNumericTextBox.Name = "TaxWithTotalNumericTextBox"
        Me.TaxWithTotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWithTotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWithTotalNumericTextBox.ShowNegativeColor = True
        Me.TaxWithTotalNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxWithTotalNumericTextBox.TabIndex = 171
        Me.TaxWithTotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TaxWithTotalNumericTextBox.ReadOnly = True
        Me.TaxWithTotalNumericTextBox.TabStop = False
        '
        'TaxDep01NumericTextBox
        '
        Me.TaxDep01NumericTextBox.AllowNegatives = True
        Me.TaxDep01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep01", True))
        Me.TaxDep01NumericTextBox.DecimalPlaces = 2
        Me.TaxDep01NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep01NumericTextBox.Name = "TaxDep01NumericTextBox"
        Me.TaxDep01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep01NumericTextBox.ShowNegativeColor = True
        Me.TaxDep01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep01NumericTextBox.TabIndex = 172
        Me.TaxDep01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep02NumericTextBox
        '
        Me.TaxDep02NumericTextBox.AllowNegatives = True
        Me.TaxDep02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep02", True))
        Me.TaxDep02NumericTextBox.DecimalPlaces = 2
        Me.TaxDep02NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep02NumericTextBox.Name = "TaxDep02NumericTextBox"
        Me.TaxDep02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep02NumericTextBox.ShowNegativeColor = True
        Me.TaxDep02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep02NumericTextBox.TabIndex = 173
        Me.TaxDep02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep03NumericTextBox
        '
        Me.TaxDep03NumericTextBox.AllowNegatives = True
        Me.TaxDep03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep03", True))
        Me.TaxDep03NumericTextBox.DecimalPlaces = 2
        Me.TaxDep03NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep03NumericTextBox.Name = "TaxDep03NumericTextBox"
        Me.TaxDep03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep03NumericTextBox.ShowNegativeColor = True
        Me.TaxDep03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep03NumericTextBox.TabIndex = 174
        Me.TaxDep03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep04NumericTextBox
        '
        Me.TaxDep04NumericTextBox.AllowNegatives = True
        Me.TaxDep04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep04", True))
        Me.TaxDep04NumericTextBox.DecimalPlaces = 2
        Me.TaxDep04NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep04NumericTextBox.Name = "TaxDep04NumericTextBox"
        Me.TaxDep04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep04NumericTextBox.ShowNegativeColor = True
        Me.TaxDep04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep04NumericTextBox.TabIndex = 175
        Me.TaxDep04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep05NumericTextBox
        '
        Me.TaxDep05NumericTextBox.AllowNegatives = True
        Me.TaxDep05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep05", True))
        Me.TaxDep05NumericTextBox.DecimalPlaces = 2
        Me.TaxDep05NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep05NumericTextBox.Name = "TaxDep05NumericTextBox"
        Me.TaxDep05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep05NumericTextBox.ShowNegativeColor = True
        Me.TaxDep05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep05NumericTextBox.TabIndex = 176
        Me.TaxDep05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep06NumericTextBox
        '
        Me.TaxDep06NumericTextBox.AllowNegatives = True
        Me.TaxDep06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep06", True))
        Me.TaxDep06NumericTextBox.DecimalPlaces = 2
        Me.TaxDep06NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep06NumericTextBox.Name = "TaxDep06NumericTextBox"
        Me.TaxDep06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep06NumericTextBox.ShowNegativeColor = True
        Me.TaxDep06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep06NumericTextBox.TabIndex = 177
        Me.TaxDep06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep07NumericTextBox
        '
        Me.TaxDep07NumericTextBox.AllowNegatives = True
        Me.TaxDep07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep07", True))
        Me.TaxDep07NumericTextBox.DecimalPlaces = 2
        Me.TaxDep07NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep07NumericTextBox.Name = "TaxDep07NumericTextBox"
        Me.TaxDep07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep07NumericTextBox.ShowNegativeColor = True
        Me.TaxDep07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep07NumericTextBox.TabIndex = 178
        Me.TaxDep07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep08NumericTextBox
        '
        Me.TaxDep08NumericTextBox.AllowNegatives = True
        Me.TaxDep08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep08", True))
        Me.TaxDep08NumericTextBox.DecimalPlaces = 2
        Me.TaxDep08NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep08NumericTextBox.Name = "TaxDep08NumericTextBox"
        Me.TaxDep08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep08NumericTextBox.ShowNegativeColor = True
        Me.TaxDep08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep08NumericTextBox.TabIndex = 179
        Me.TaxDep08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep09NumericTextBox
        '
        Me.TaxDep09NumericTextBox.AllowNegatives = True
        Me.TaxDep09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep09", True))
        Me.TaxDep09NumericTextBox.DecimalPlaces = 2
        Me.TaxDep09NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep09NumericTextBox.Name = "TaxDep09NumericTextBox"
        Me.TaxDep09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep09NumericTextBox.ShowNegativeColor = True
        Me.TaxDep09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep09NumericTextBox.TabIndex = 180
        Me.TaxDep09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep10NumericTextBox
        '
        Me.TaxDep10NumericTextBox.AllowNegatives = True
        Me.TaxDep10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep10", True))
        Me.TaxDep10NumericTextBox.DecimalPlaces = 2
        Me.TaxDep10NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep10NumericTextBox.Name = "TaxDep10NumericTextBox"
        Me.TaxDep10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep10NumericTextBox.ShowNegativeColor = True
        Me.TaxDep10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep10NumericTextBox.TabIndex = 181
        Me.TaxDep10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep11NumericTextBox
        '
        Me.TaxDep11NumericTextBox.AllowNegatives = True
        Me.TaxDep11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep11", True))
        Me.TaxDep11NumericTextBox.DecimalPlaces = 2
        Me.TaxDep11NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep11NumericTextBox.Name = "TaxDep11NumericTextBox"
        Me.TaxDep11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep11NumericTextBox.ShowNegativeColor = True
        Me.TaxDep11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep11NumericTextBox.TabIndex = 182
        Me.TaxDep11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep12NumericTextBox
        '
        Me.TaxDep12NumericTextBox.AllowNegatives = True
        Me.TaxDep12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDep12", True))
        Me.TaxDep12NumericTextBox.DecimalPlaces = 2
        Me.TaxDep12NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep12NumericTextBox.Name = "TaxDep12NumericTextBox"
        Me.TaxDep12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep12NumericTextBox.ShowNegativeColor = True
        Me.TaxDep12NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDep12NumericTextBox.TabIndex = 183
        Me.TaxDep12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDepTotalNumericTextBox
        '
        Me.TaxDepTotalNumericTextBox.AllowNegatives = True
        Me.TaxDepTotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "TaxDepTotal", True))
        Me.TaxDepTotalNumericTextBox.DecimalPlaces = 2
        Me.TaxDepTotalNumericTextBox.DisplayAllDecimals = True
        Me.TaxDepTotalNumericTextBox.Name = "TaxDepTotalNumericTextBox"
        Me.TaxDepTotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDepTotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDepTotalNumericTextBox.ShowNegativeColor = True
        Me.TaxDepTotalNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TaxDepTotalNumericTextBox.TabIndex = 184
        Me.TaxDepTotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TaxDepTotalNumericTextBox.ReadOnly = True
        Me.TaxDepTotalNumericTextBox.TabStop = False
        '
        'Diff01NumericTextBox
        '
        Me.Diff01NumericTextBox.AllowNegatives = True
        Me.Diff01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff01", True))
        Me.Diff01NumericTextBox.DecimalPlaces = 2
        Me.Diff01NumericTextBox.DisplayAllDecimals = True
        Me.Diff01NumericTextBox.Name = "Diff01NumericTextBox"
        Me.Diff01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff01NumericTextBox.ShowNegativeColor = True
        Me.Diff01NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff01NumericTextBox.TabIndex = 185
        Me.Diff01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff01NumericTextBox.ReadOnly = True
        Me.Diff01NumericTextBox.TabStop = False
        '
        'Diff02NumericTextBox
        '
        Me.Diff02NumericTextBox.AllowNegatives = True
        Me.Diff02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff02", True))
        Me.Diff02NumericTextBox.DecimalPlaces = 2
        Me.Diff02NumericTextBox.DisplayAllDecimals = True
        Me.Diff02NumericTextBox.Name = "Diff02NumericTextBox"
        Me.Diff02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff02NumericTextBox.ShowNegativeColor = True
        Me.Diff02NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff02NumericTextBox.TabIndex = 186
        Me.Diff02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff02NumericTextBox.ReadOnly = True
        Me.Diff02NumericTextBox.TabStop = False
        '
        'Diff03NumericTextBox
        '
        Me.Diff03NumericTextBox.AllowNegatives = True
        Me.Diff03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff03", True))
        Me.Diff03NumericTextBox.DecimalPlaces = 2
        Me.Diff03NumericTextBox.DisplayAllDecimals = True
        Me.Diff03NumericTextBox.Name = "Diff03NumericTextBox"
        Me.Diff03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff03NumericTextBox.ShowNegativeColor = True
        Me.Diff03NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff03NumericTextBox.TabIndex = 187
        Me.Diff03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff03NumericTextBox.ReadOnly = True
        Me.Diff03NumericTextBox.TabStop = False
        '
        'Diff04NumericTextBox
        '
        Me.Diff04NumericTextBox.AllowNegatives = True
        Me.Diff04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff04", True))
        Me.Diff04NumericTextBox.DecimalPlaces = 2
        Me.Diff04NumericTextBox.DisplayAllDecimals = True
        Me.Diff04NumericTextBox.Name = "Diff04NumericTextBox"
        Me.Diff04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff04NumericTextBox.ShowNegativeColor = True
        Me.Diff04NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff04NumericTextBox.TabIndex = 188
        Me.Diff04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff04NumericTextBox.ReadOnly = True
        Me.Diff04NumericTextBox.TabStop = False
        '
        'Diff05NumericTextBox
        '
        Me.Diff05NumericTextBox.AllowNegatives = True
        Me.Diff05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff05", True))
        Me.Diff05NumericTextBox.DecimalPlaces = 2
        Me.Diff05NumericTextBox.DisplayAllDecimals = True
        Me.Diff05NumericTextBox.Name = "Diff05NumericTextBox"
        Me.Diff05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff05NumericTextBox.ShowNegativeColor = True
        Me.Diff05NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff05NumericTextBox.TabIndex = 189
        Me.Diff05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff05NumericTextBox.ReadOnly = True
        Me.Diff05NumericTextBox.TabStop = False
        '
        'Diff06NumericTextBox
        '
        Me.Diff06NumericTextBox.AllowNegatives = True
        Me.Diff06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff06", True))
        Me.Diff06NumericTextBox.DecimalPlaces = 2
        Me.Diff06NumericTextBox.DisplayAllDecimals = True
        Me.Diff06NumericTextBox.Name = "Diff06NumericTextBox"
        Me.Diff06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff06NumericTextBox.ShowNegativeColor = True
        Me.Diff06NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff06NumericTextBox.TabIndex = 190
        Me.Diff06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff06NumericTextBox.ReadOnly = True
        Me.Diff06NumericTextBox.TabStop = False
        '
        'Diff07NumericTextBox
        '
        Me.Diff07NumericTextBox.AllowNegatives = True
        Me.Diff07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff07", True))
        Me.Diff07NumericTextBox.DecimalPlaces = 2
        Me.Diff07NumericTextBox.DisplayAllDecimals = True
        Me.Diff07NumericTextBox.Name = "Diff07NumericTextBox"
        Me.Diff07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff07NumericTextBox.ShowNegativeColor = True
        Me.Diff07NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff07NumericTextBox.TabIndex = 191
        Me.Diff07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff07NumericTextBox.ReadOnly = True
        Me.Diff07NumericTextBox.TabStop = False
        '
        'Diff08NumericTextBox
        '
        Me.Diff08NumericTextBox.AllowNegatives = True
        Me.Diff08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff08", True))
        Me.Diff08NumericTextBox.DecimalPlaces = 2
        Me.Diff08NumericTextBox.DisplayAllDecimals = True
        Me.Diff08NumericTextBox.Name = "Diff08NumericTextBox"
        Me.Diff08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff08NumericTextBox.ShowNegativeColor = True
        Me.Diff08NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff08NumericTextBox.TabIndex = 192
        Me.Diff08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff08NumericTextBox.ReadOnly = True
        Me.Diff08NumericTextBox.TabStop = False
        '
        'Diff09NumericTextBox
        '
        Me.Diff09NumericTextBox.AllowNegatives = True
        Me.Diff09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff09", True))
        Me.Diff09NumericTextBox.DecimalPlaces = 2
        Me.Diff09NumericTextBox.DisplayAllDecimals = True
        Me.Diff09NumericTextBox.Name = "Diff09NumericTextBox"
        Me.Diff09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff09NumericTextBox.ShowNegativeColor = True
        Me.Diff09NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff09NumericTextBox.TabIndex = 193
        Me.Diff09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff09NumericTextBox.ReadOnly = True
        Me.Diff09NumericTextBox.TabStop = False
        '
        'Diff10NumericTextBox
        '
        Me.Diff10NumericTextBox.AllowNegatives = True
        Me.Diff10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff10", True))
        Me.Diff10NumericTextBox.DecimalPlaces = 2
        Me.Diff10NumericTextBox.DisplayAllDecimals = True
        Me.Diff10NumericTextBox.Name = "Diff10NumericTextBox"
        Me.Diff10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff10NumericTextBox.ShowNegativeColor = True
        Me.Diff10NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff10NumericTextBox.TabIndex = 194
        Me.Diff10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff10NumericTextBox.ReadOnly = True
        Me.Diff10NumericTextBox.TabStop = False
        '
        'Diff11NumericTextBox
        '
        Me.Diff11NumericTextBox.AllowNegatives = True
        Me.Diff11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff11", True))
        Me.Diff11NumericTextBox.DecimalPlaces = 2
        Me.Diff11NumericTextBox.DisplayAllDecimals = True
        Me.Diff11NumericTextBox.Name = "Diff11NumericTextBox"
        Me.Diff11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff11NumericTextBox.ShowNegativeColor = True
        Me.Diff11NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff11NumericTextBox.TabIndex = 195
        Me.Diff11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff11NumericTextBox.ReadOnly = True
        Me.Diff11NumericTextBox.TabStop = False
        '
        'Diff12NumericTextBox
        '
        Me.Diff12NumericTextBox.AllowNegatives = True
        Me.Diff12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "Diff12", True))
        Me.Diff12NumericTextBox.DecimalPlaces = 2
        Me.Diff12NumericTextBox.DisplayAllDecimals = True
        Me.Diff12NumericTextBox.Name = "Diff12NumericTextBox"
        Me.Diff12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff12NumericTextBox.ShowNegativeColor = True
        Me.Diff12NumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Diff12NumericTextBox.TabIndex = 196
        Me.Diff12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Diff12NumericTextBox.ReadOnly = True
        Me.Diff12NumericTextBox.TabStop = False
        '
        'AmountToPaidNumericTextBox
        '
        Me.AmountToPaidNumericTextBox.AllowNegatives = True
        Me.AmountToPaidNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "AmountToPaid", True))
        Me.AmountToPaidNumericTextBox.DecimalPlaces = 2
        Me.AmountToPaidNumericTextBox.DisplayAllDecimals = True
        Me.AmountToPaidNumericTextBox.Name = "AmountToPaidNumericTextBox"
        Me.AmountToPaidNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.AmountToPaidNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.AmountToPaidNumericTextBox.ShowNegativeColor = True
        Me.AmountToPaidNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AmountToPaidNumericTextBox.TabIndex = 197
        Me.AmountToPaidNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AmountToPaidNumericTextBox.ReadOnly = True
        Me.AmountToPaidNumericTextBox.TabStop = False
        '
        'CreditForwardNumericTextBox
        '
        Me.CreditForwardNumericTextBox.AllowNegatives = True
        Me.CreditForwardNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.tblF48030PartIIBindingSource, "CreditForward", True))
        Me.CreditForwardNumericTextBox.DecimalPlaces = 2
        Me.CreditForwardNumericTextBox.DisplayAllDecimals = True
        Me.CreditForwardNumericTextBox.Name = "CreditForwardNumericTextBox"
        Me.CreditForwardNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CreditForwardNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.CreditForwardNumericTextBox.ShowNegativeColor = True
        Me.CreditForwardNumericTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CreditForwardNumericTextBox.TabIndex = 198
        Me.CreditForwardNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CreditForwardNumericTextBox.ReadOnly = True
        Me.CreditForwardNumericTextBox.TabStop = False
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tblF48030PartIBindingSource
        '
        Me.tblF48030PartIBindingSource.DataMember = "tblF48030PartI"
        Me.tblF48030PartIBindingSource.DataSource = Me.DsClientData
        '
        'tblF48030PartIIBindingSource
        '
        Me.tblF48030PartIIBindingSource.DataMember = "tblF48030PartII"
        Me.tblF48030PartIIBindingSource.DataSource = Me.DsClientData
        '
        'TblBasicInfoBindingSource
        '
        Me.TblBasicInfoBindingSource.DataMember = "tblBasicInfo"
        Me.TblBasicInfoBindingSource.DataSource = Me.DsClientData
        '
        'TblMunicipalCodesBindingSource
        '
        Me.TblMunicipalCodesBindingSource.DataMember = "tblMunicipalCodes"
        Me.TblMunicipalCodesBindingSource.DataSource = Me.DsClientData
        '
        'tblF48030PartITableAdapter
        '
        Me.tblF48030PartITableAdapter.ClearBeforeFill = True
        '
        'TblF48030PartIITableAdapter
        '
        Me.TblF48030PartIITableAdapter.ClearBeforeFill = True
        '
        'TblBasicInfoTableAdapter
        '
        Me.TblBasicInfoTableAdapter.ClearBeforeFill = True
        '
        'CEGerror
        '
        Me.CEGerror.ContainerControl = Me
        '
        'frm48030_rev0907
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Name = "frm48030_rev0907"
        Me.Size = New System.Drawing.Size(900, 700)
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMunicipalCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblF48030PartIIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblF48030PartIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxExt1.ResumeLayout(False)
        Me.GroupBoxExt1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.CollapsablePanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.CollapsablePanel3.ResumeLayout(False)
        Me.CollapsablePanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.CustomPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
