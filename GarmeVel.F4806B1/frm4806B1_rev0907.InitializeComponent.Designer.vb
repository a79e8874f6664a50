<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm4806B1_rev0907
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
        Me.CustomPanel3 = New VALRENO.CustomPanel
        Me.HeaderTextLabel = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CollapsablePanel1 = New VALRENO.Forms.CollapsablePanel
        Me.CollapsablePanel2 = New VALRENO.Forms.CollapsablePanel
        Me.CollapsablePanel3 = New VALRENO.Forms.CollapsablePanel
        Me.CollapsablePanel4 = New VALRENO.Forms.CollapsablePanel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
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
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.lblIndustrialCode = New System.Windows.Forms.Label
        Me.F4806B1TypeOfIndustryTextBox = New System.Windows.Forms.TextBox
        Me.F4806B1TitleTextBox = New System.Windows.Forms.TextBox
        Me.F4806B1DateTextBox = New System.Windows.Forms.TextBox
        Me.AmendedDateTextBox = New System.Windows.Forms.TextBox
        Me.CompanyPhysicalAddress1TextBox = New System.Windows.Forms.TextBox
        Me.CompanyPhysicalAddress2TextBox = New System.Windows.Forms.TextBox
        Me.CompanyPostalCityTextBox = New System.Windows.Forms.TextBox
        Me.CompanyPostalStateTextBox = New System.Windows.Forms.TextBox
        Me.CompanyIndustrialCodeTextBox = New System.Windows.Forms.TextBox
        Me.CompanyPostalZipMaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.CompanyMuninIDComboBox = New System.Windows.Forms.ComboBox
        Me.chkOrigAmended = New System.Windows.Forms.CheckBox
        Me.GroupBoxExt1 = New VALRENO.Forms.GroupBoxExt
        Me.RadioButtonExt1 = New VALRENO.Forms.RadioButtonExt
        Me.RadioButtonExt2 = New VALRENO.Forms.RadioButtonExt
        Me.RadioButtonExt6 = New VALRENO.Forms.RadioButtonExt
        Me.btnF4806B1Date = New System.Windows.Forms.PictureBox
        Me.btnAmendedDate = New System.Windows.Forms.PictureBox
        Me.F4806B1_C1_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C3_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C4_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C6_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L01NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L02NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L03NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L04NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L05NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L06NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L07NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L08NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L09NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C7_L10NumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C1_TotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C2_TotalNumericTextBox = New VALRENO.Forms.NumericTextBox
        Me.F4806B1_C5_TotalNumericTextBox = New VALRENO.Forms.NumericTextBox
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
        Me.TblF4806B1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBasicInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMunicipalCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblF4806B1_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblF4806B1TableAdapter = New GarmeVel.dsClientDataTableAdapters.tblF4806B1TableAdapter
        Me.TblBasicInfoTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter
        Me.TblF4806B1_rptTableAdapter = New GarmeVel.dsClientDataTableAdapters.tblRptF4806B1TableAdapter
        Me.CEGerror = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CustomPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.CollapsablePanel1.SuspendLayout()
        Me.CollapsablePanel2.SuspendLayout()
        Me.CollapsablePanel3.SuspendLayout()
        Me.CollapsablePanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.GroupBoxExt1.SuspendLayout()
        CType(Me.btnF4806B1Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4806B1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMunicipalCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblF4806B1_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomPanel3
        '
        Me.CustomPanel3.Controls.Add(Me.HeaderTextLabel)
        Me.CustomPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel3.Name = "CustomPanel3"
        Me.CustomPanel3.Size = New System.Drawing.Size(900, 40)
        '
        'HeaderTextLabel
        '
        Me.HeaderTextLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeaderTextLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.HeaderTextLabel.Name = "HeaderTextLabel"
        Me.HeaderTextLabel.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.HeaderTextLabel.Text = "Form 480.6B.1"
        Me.HeaderTextLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 40)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(5, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 25)
        Me.btnSave.TabIndex = 200
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(90, 8)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 25)
        Me.btnPrint.TabIndex = 201
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(175, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 202
        Me.btnCancel.Text = "&Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.CollapsablePanel4)
        Me.Panel1.Controls.Add(Me.CollapsablePanel3)
        Me.Panel1.Controls.Add(Me.CollapsablePanel2)
        Me.Panel1.Controls.Add(Me.CollapsablePanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'CollapsablePanel1
        '
        Me.CollapsablePanel1.AnimationRate = 20
        Me.CollapsablePanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.CollapsablePanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel1.HeaderIndent = 0
        Me.CollapsablePanel1.HeaderText = "Basic Information"
        Me.CollapsablePanel1.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel1.IsCollapsed = False
        Me.CollapsablePanel1.Name = "CollapsablePanel1"
        Me.CollapsablePanel1.ShowEffect = False
        Me.CollapsablePanel1.ShowHelp = False
        Me.CollapsablePanel1.Size = New System.Drawing.Size(900, 244)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 260.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CompanyPhysicalAddress1TextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CompanyPhysicalAddress2TextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CompanyMuninIDComboBox, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIndustrialCode, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CompanyIndustrialCodeTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.F4806B1TypeOfIndustryTextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.chkOrigAmended, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.AmendedDateTextBox, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAmendedDate, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBoxExt1, 0, 3)
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBoxExt1, 2)
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupBoxExt1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPostalCityTextBox, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPostalStateTextBox, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.CompanyPostalZipMaskedTextBox, 2, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Physical address:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "City, state, zip code:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Municipality:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Type of industry:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Amended return:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = False
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Amended date:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIndustrialCode
        '
        Me.lblIndustrialCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIndustrialCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIndustrialCode.ForeColor = System.Drawing.Color.Blue
        Me.lblIndustrialCode.Name = "lblIndustrialCode"
        Me.lblIndustrialCode.Text = "Industrial code (click):"
        Me.lblIndustrialCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CompanyPhysicalAddress1TextBox
        '
        Me.CompanyPhysicalAddress1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPhysicalAddress1", True))
        Me.CompanyPhysicalAddress1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyPhysicalAddress1TextBox.MaxLength = 35
        Me.CompanyPhysicalAddress1TextBox.Name = "CompanyPhysicalAddress1TextBox"
        Me.CompanyPhysicalAddress1TextBox.TabIndex = 1
        '
        'CompanyPhysicalAddress2TextBox
        '
        Me.CompanyPhysicalAddress2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPhysicalAddress2", True))
        Me.CompanyPhysicalAddress2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyPhysicalAddress2TextBox.MaxLength = 35
        Me.CompanyPhysicalAddress2TextBox.Name = "CompanyPhysicalAddress2TextBox"
        Me.CompanyPhysicalAddress2TextBox.TabIndex = 2
        '
        'CompanyPostalCityTextBox
        '
        Me.CompanyPostalCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalCity", True))
        Me.CompanyPostalCityTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyPostalCityTextBox.MaxLength = 13
        Me.CompanyPostalCityTextBox.Name = "CompanyPostalCityTextBox"
        Me.CompanyPostalCityTextBox.TabIndex = 3
        '
        'CompanyPostalStateTextBox
        '
        Me.CompanyPostalStateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalState", True))
        Me.CompanyPostalStateTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyPostalStateTextBox.MaxLength = 2
        Me.CompanyPostalStateTextBox.Name = "CompanyPostalStateTextBox"
        Me.CompanyPostalStateTextBox.TabIndex = 4
        '
        'CompanyPostalZipMaskedTextBox
        '
        Me.CompanyPostalZipMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalZip", True))
        Me.CompanyPostalZipMaskedTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyPostalZipMaskedTextBox.Mask = "00000-9999"
        Me.CompanyPostalZipMaskedTextBox.Name = "CompanyPostalZipMaskedTextBox"
        Me.CompanyPostalZipMaskedTextBox.TabIndex = 5
        Me.CompanyPostalZipMaskedTextBox.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'CompanyMuninIDComboBox
        '
        Me.CompanyMuninIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblBasicInfoBindingSource, "CompanyMuninID", True))
        Me.CompanyMuninIDComboBox.DataSource = Me.TblMunicipalCodesBindingSource
        Me.CompanyMuninIDComboBox.DisplayMember = "MunName"
        Me.CompanyMuninIDComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyMuninIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CompanyMuninIDComboBox.Name = "CompanyMuninIDComboBox"
        Me.CompanyMuninIDComboBox.TabIndex = 6
        Me.CompanyMuninIDComboBox.ValueMember = "MunID"
        '
        'CompanyIndustrialCodeTextBox
        '
        Me.CompanyIndustrialCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyIndustrialCode", True))
        Me.CompanyIndustrialCodeTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CompanyIndustrialCodeTextBox.MaxLength = 4
        Me.CompanyIndustrialCodeTextBox.Name = "CompanyIndustrialCodeTextBox"
        Me.CompanyIndustrialCodeTextBox.TabIndex = 7
        '
        'F4806B1TypeOfIndustryTextBox
        '
        Me.F4806B1TypeOfIndustryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1TypeOfIndustry", True))
        Me.F4806B1TypeOfIndustryTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1TypeOfIndustryTextBox.MaxLength = 20
        Me.F4806B1TypeOfIndustryTextBox.Name = "F4806B1TypeOfIndustryTextBox"
        Me.F4806B1TypeOfIndustryTextBox.TabIndex = 8
        '
        'chkOrigAmended
        '
        Me.chkOrigAmended.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblF4806B1BindingSource, "OrigAmend", True))
        Me.chkOrigAmended.Name = "chkOrigAmended"
        Me.chkOrigAmended.Size = New System.Drawing.Size(20, 22)
        Me.chkOrigAmended.TabIndex = 9
        Me.chkOrigAmended.UseVisualStyleBackColor = True
        '
        'AmendedDateTextBox
        '
        Me.AmendedDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "AmendedDate", True))
        Me.AmendedDateTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmendedDateTextBox.MaxLength = 10
        Me.AmendedDateTextBox.Name = "AmendedDateTextBox"
        Me.AmendedDateTextBox.TabIndex = 10
        '
        'btnAmendedDate
        '
        Me.btnAmendedDate.BackColor = System.Drawing.Color.SteelBlue
        Me.btnAmendedDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnAmendedDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAmendedDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAmendedDate.Name = "btnAmendedDate"
        Me.btnAmendedDate.Size = New System.Drawing.Size(22, 22)
        Me.btnAmendedDate.TabStop = False
        '
        'GroupBoxExt1
        '
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt6)
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt2)
        Me.GroupBoxExt1.Controls.Add(Me.RadioButtonExt1)
        Me.GroupBoxExt1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblF4806B1BindingSource, "ChangeOfAddress", True))
        Me.GroupBoxExt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBoxExt1.Name = "GroupBoxExt1"
        Me.GroupBoxExt1.TabStop = False
        Me.GroupBoxExt1.Text = "Change of address"
        '
        'RadioButtonExt1
        '
        Me.RadioButtonExt1.Location = New System.Drawing.Point(15, 22)
        Me.RadioButtonExt1.Name = "RadioButtonExt1"
        Me.RadioButtonExt1.Size = New System.Drawing.Size(70, 22)
        Me.RadioButtonExt1.TabIndex = 11
        Me.RadioButtonExt1.Text = "Yes"
        Me.RadioButtonExt1.UseVisualStyleBackColor = True
        Me.RadioButtonExt1.Value = "1"
        '
        'RadioButtonExt2
        '
        Me.RadioButtonExt2.Location = New System.Drawing.Point(95, 22)
        Me.RadioButtonExt2.Name = "RadioButtonExt2"
        Me.RadioButtonExt2.Size = New System.Drawing.Size(70, 22)
        Me.RadioButtonExt2.TabIndex = 12
        Me.RadioButtonExt2.Text = "No"
        Me.RadioButtonExt2.UseVisualStyleBackColor = True
        Me.RadioButtonExt2.Value = "2"
        '
        'RadioButtonExt6
        '
        Me.RadioButtonExt6.Location = New System.Drawing.Point(175, 22)
        Me.RadioButtonExt6.Name = "RadioButtonExt6"
        Me.RadioButtonExt6.Size = New System.Drawing.Size(70, 22)
        Me.RadioButtonExt6.TabIndex = 13
        Me.RadioButtonExt6.Text = "Not answered"
        Me.RadioButtonExt6.UseVisualStyleBackColor = True
        Me.RadioButtonExt6.Value = "0"
        Me.RadioButtonExt6.Visible = False
        '
        'CollapsablePanel2
        '
        Me.CollapsablePanel2.AnimationRate = 20
        Me.CollapsablePanel2.Controls.Add(Me.TableLayoutPanel2)
        Me.CollapsablePanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel2.HeaderIndent = 0
        Me.CollapsablePanel2.HeaderText = "Part 1"
        Me.CollapsablePanel2.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel2.IsCollapsed = False
        Me.CollapsablePanel2.Name = "CollapsablePanel2"
        Me.CollapsablePanel2.ShowEffect = False
        Me.CollapsablePanel2.ShowHelp = False
        Me.CollapsablePanel2.Size = New System.Drawing.Size(900, 360)
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowCount = 12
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
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L01NumericTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L01NumericTextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L01NumericTextBox, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L01NumericTextBox, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L01NumericTextBox, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L01NumericTextBox, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L01NumericTextBox, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L02NumericTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L02NumericTextBox, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L02NumericTextBox, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L02NumericTextBox, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L02NumericTextBox, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L02NumericTextBox, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L02NumericTextBox, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L03NumericTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L03NumericTextBox, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L03NumericTextBox, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L03NumericTextBox, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L03NumericTextBox, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L03NumericTextBox, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L03NumericTextBox, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L04NumericTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L04NumericTextBox, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L04NumericTextBox, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L04NumericTextBox, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L04NumericTextBox, 5, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L04NumericTextBox, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L04NumericTextBox, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L05NumericTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L05NumericTextBox, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L05NumericTextBox, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L05NumericTextBox, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L05NumericTextBox, 5, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L05NumericTextBox, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L05NumericTextBox, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L06NumericTextBox, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L06NumericTextBox, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L06NumericTextBox, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L06NumericTextBox, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L06NumericTextBox, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L06NumericTextBox, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L06NumericTextBox, 7, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L07NumericTextBox, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L07NumericTextBox, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L07NumericTextBox, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L07NumericTextBox, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L07NumericTextBox, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L07NumericTextBox, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L07NumericTextBox, 7, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L08NumericTextBox, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L08NumericTextBox, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L08NumericTextBox, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L08NumericTextBox, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L08NumericTextBox, 5, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L08NumericTextBox, 6, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L08NumericTextBox, 7, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L09NumericTextBox, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L09NumericTextBox, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L09NumericTextBox, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L09NumericTextBox, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L09NumericTextBox, 5, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L09NumericTextBox, 6, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L09NumericTextBox, 7, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_L10NumericTextBox, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_L10NumericTextBox, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C3_L10NumericTextBox, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C4_L10NumericTextBox, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_L10NumericTextBox, 5, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C6_L10NumericTextBox, 6, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C7_L10NumericTextBox, 7, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C1_TotalNumericTextBox, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C2_TotalNumericTextBox, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.F4806B1_C5_TotalNumericTextBox, 5, 11)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label8
        '
        Me.Label8.AutoSize = False
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "(1) Amount paid"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = False
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "(2) Tax withheld"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = False
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "(3) Credits"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = False
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "(4) Net tax withheld (2)-(3)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = False
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "(5) Tax deposited"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = False
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "(6) Excess deposited (5)-(4)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = False
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "(7) Balance due (4)-(5)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = False
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Line 1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = False
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Line 2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = False
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Line 3"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = False
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Line 4"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = False
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Line 5"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = False
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Line 6"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = False
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Line 7"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = False
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Line 8"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = False
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Line 9"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = False
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Line 10"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = False
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Total"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F4806B1_C1_L01NumericTextBox
        '
        Me.F4806B1_C1_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L01", True))
        Me.F4806B1_C1_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L01NumericTextBox.Name = "F4806B1_C1_L01NumericTextBox"
        Me.F4806B1_C1_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L01NumericTextBox.TabIndex = 14
        Me.F4806B1_C1_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L01NumericTextBox
        '
        Me.F4806B1_C2_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L01", True))
        Me.F4806B1_C2_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L01NumericTextBox.Name = "F4806B1_C2_L01NumericTextBox"
        Me.F4806B1_C2_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L01NumericTextBox.TabIndex = 15
        Me.F4806B1_C2_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L01NumericTextBox
        '
        Me.F4806B1_C3_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L01", True))
        Me.F4806B1_C3_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L01NumericTextBox.Name = "F4806B1_C3_L01NumericTextBox"
        Me.F4806B1_C3_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L01NumericTextBox.TabIndex = 16
        Me.F4806B1_C3_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L01NumericTextBox
        '
        Me.F4806B1_C4_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L01", True))
        Me.F4806B1_C4_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L01NumericTextBox.Name = "F4806B1_C4_L01NumericTextBox"
        Me.F4806B1_C4_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L01NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L01NumericTextBox.TabIndex = 17
        Me.F4806B1_C4_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L01NumericTextBox
        '
        Me.F4806B1_C5_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L01", True))
        Me.F4806B1_C5_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L01NumericTextBox.Name = "F4806B1_C5_L01NumericTextBox"
        Me.F4806B1_C5_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L01NumericTextBox.TabIndex = 18
        Me.F4806B1_C5_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L01NumericTextBox
        '
        Me.F4806B1_C6_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L01", True))
        Me.F4806B1_C6_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L01NumericTextBox.Name = "F4806B1_C6_L01NumericTextBox"
        Me.F4806B1_C6_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L01NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L01NumericTextBox.TabIndex = 19
        Me.F4806B1_C6_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L01NumericTextBox
        '
        Me.F4806B1_C7_L01NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L01", True))
        Me.F4806B1_C7_L01NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L01NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L01NumericTextBox.Name = "F4806B1_C7_L01NumericTextBox"
        Me.F4806B1_C7_L01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L01NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L01NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L01NumericTextBox.TabIndex = 20
        Me.F4806B1_C7_L01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L02NumericTextBox
        '
        Me.F4806B1_C1_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L02", True))
        Me.F4806B1_C1_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L02NumericTextBox.Name = "F4806B1_C1_L02NumericTextBox"
        Me.F4806B1_C1_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L02NumericTextBox.TabIndex = 21
        Me.F4806B1_C1_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L02NumericTextBox
        '
        Me.F4806B1_C2_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L02", True))
        Me.F4806B1_C2_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L02NumericTextBox.Name = "F4806B1_C2_L02NumericTextBox"
        Me.F4806B1_C2_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L02NumericTextBox.TabIndex = 22
        Me.F4806B1_C2_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L02NumericTextBox
        '
        Me.F4806B1_C3_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L02", True))
        Me.F4806B1_C3_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L02NumericTextBox.Name = "F4806B1_C3_L02NumericTextBox"
        Me.F4806B1_C3_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L02NumericTextBox.TabIndex = 23
        Me.F4806B1_C3_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L02NumericTextBox
        '
        Me.F4806B1_C4_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L02", True))
        Me.F4806B1_C4_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L02NumericTextBox.Name = "F4806B1_C4_L02NumericTextBox"
        Me.F4806B1_C4_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L02NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L02NumericTextBox.TabIndex = 24
        Me.F4806B1_C4_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L02NumericTextBox
        '
        Me.F4806B1_C5_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L02", True))
        Me.F4806B1_C5_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L02NumericTextBox.Name = "F4806B1_C5_L02NumericTextBox"
        Me.F4806B1_C5_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L02NumericTextBox.TabIndex = 25
        Me.F4806B1_C5_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L02NumericTextBox
        '
        Me.F4806B1_C6_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L02", True))
        Me.F4806B1_C6_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L02NumericTextBox.Name = "F4806B1_C6_L02NumericTextBox"
        Me.F4806B1_C6_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L02NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L02NumericTextBox.TabIndex = 26
        Me.F4806B1_C6_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L02NumericTextBox
        '
        Me.F4806B1_C7_L02NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L02", True))
        Me.F4806B1_C7_L02NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L02NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L02NumericTextBox.Name = "F4806B1_C7_L02NumericTextBox"
        Me.F4806B1_C7_L02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L02NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L02NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L02NumericTextBox.TabIndex = 27
        Me.F4806B1_C7_L02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L03NumericTextBox
        '
        Me.F4806B1_C1_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L03", True))
        Me.F4806B1_C1_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L03NumericTextBox.Name = "F4806B1_C1_L03NumericTextBox"
        Me.F4806B1_C1_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L03NumericTextBox.TabIndex = 28
        Me.F4806B1_C1_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L03NumericTextBox
        '
        Me.F4806B1_C2_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L03", True))
        Me.F4806B1_C2_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L03NumericTextBox.Name = "F4806B1_C2_L03NumericTextBox"
        Me.F4806B1_C2_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L03NumericTextBox.TabIndex = 29
        Me.F4806B1_C2_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L03NumericTextBox
        '
        Me.F4806B1_C3_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L03", True))
        Me.F4806B1_C3_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L03NumericTextBox.Name = "F4806B1_C3_L03NumericTextBox"
        Me.F4806B1_C3_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L03NumericTextBox.TabIndex = 30
        Me.F4806B1_C3_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L03NumericTextBox
        '
        Me.F4806B1_C4_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L03", True))
        Me.F4806B1_C4_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L03NumericTextBox.Name = "F4806B1_C4_L03NumericTextBox"
        Me.F4806B1_C4_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L03NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L03NumericTextBox.TabIndex = 31
        Me.F4806B1_C4_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L03NumericTextBox
        '
        Me.F4806B1_C5_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L03", True))
        Me.F4806B1_C5_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L03NumericTextBox.Name = "F4806B1_C5_L03NumericTextBox"
        Me.F4806B1_C5_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L03NumericTextBox.TabIndex = 32
        Me.F4806B1_C5_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L03NumericTextBox
        '
        Me.F4806B1_C6_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L03", True))
        Me.F4806B1_C6_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L03NumericTextBox.Name = "F4806B1_C6_L03NumericTextBox"
        Me.F4806B1_C6_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L03NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L03NumericTextBox.TabIndex = 33
        Me.F4806B1_C6_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L03NumericTextBox
        '
        Me.F4806B1_C7_L03NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L03", True))
        Me.F4806B1_C7_L03NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L03NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L03NumericTextBox.Name = "F4806B1_C7_L03NumericTextBox"
        Me.F4806B1_C7_L03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L03NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L03NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L03NumericTextBox.TabIndex = 34
        Me.F4806B1_C7_L03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L04NumericTextBox
        '
        Me.F4806B1_C1_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L04", True))
        Me.F4806B1_C1_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L04NumericTextBox.Name = "F4806B1_C1_L04NumericTextBox"
        Me.F4806B1_C1_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L04NumericTextBox.TabIndex = 35
        Me.F4806B1_C1_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L04NumericTextBox
        '
        Me.F4806B1_C2_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L04", True))
        Me.F4806B1_C2_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L04NumericTextBox.Name = "F4806B1_C2_L04NumericTextBox"
        Me.F4806B1_C2_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L04NumericTextBox.TabIndex = 36
        Me.F4806B1_C2_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L04NumericTextBox
        '
        Me.F4806B1_C3_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L04", True))
        Me.F4806B1_C3_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L04NumericTextBox.Name = "F4806B1_C3_L04NumericTextBox"
        Me.F4806B1_C3_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L04NumericTextBox.TabIndex = 37
        Me.F4806B1_C3_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L04NumericTextBox
        '
        Me.F4806B1_C4_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L04", True))
        Me.F4806B1_C4_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L04NumericTextBox.Name = "F4806B1_C4_L04NumericTextBox"
        Me.F4806B1_C4_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L04NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L04NumericTextBox.TabIndex = 38
        Me.F4806B1_C4_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L04NumericTextBox
        '
        Me.F4806B1_C5_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L04", True))
        Me.F4806B1_C5_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L04NumericTextBox.Name = "F4806B1_C5_L04NumericTextBox"
        Me.F4806B1_C5_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L04NumericTextBox.TabIndex = 39
        Me.F4806B1_C5_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L04NumericTextBox
        '
        Me.F4806B1_C6_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L04", True))
        Me.F4806B1_C6_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L04NumericTextBox.Name = "F4806B1_C6_L04NumericTextBox"
        Me.F4806B1_C6_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L04NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L04NumericTextBox.TabIndex = 40
        Me.F4806B1_C6_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L04NumericTextBox
        '
        Me.F4806B1_C7_L04NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L04", True))
        Me.F4806B1_C7_L04NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L04NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L04NumericTextBox.Name = "F4806B1_C7_L04NumericTextBox"
        Me.F4806B1_C7_L04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L04NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L04NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L04NumericTextBox.TabIndex = 41
        Me.F4806B1_C7_L04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L05NumericTextBox
        '
        Me.F4806B1_C1_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L05", True))
        Me.F4806B1_C1_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L05NumericTextBox.Name = "F4806B1_C1_L05NumericTextBox"
        Me.F4806B1_C1_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L05NumericTextBox.TabIndex = 42
        Me.F4806B1_C1_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L05NumericTextBox
        '
        Me.F4806B1_C2_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L05", True))
        Me.F4806B1_C2_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L05NumericTextBox.Name = "F4806B1_C2_L05NumericTextBox"
        Me.F4806B1_C2_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L05NumericTextBox.TabIndex = 43
        Me.F4806B1_C2_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L05NumericTextBox
        '
        Me.F4806B1_C3_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L05", True))
        Me.F4806B1_C3_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L05NumericTextBox.Name = "F4806B1_C3_L05NumericTextBox"
        Me.F4806B1_C3_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L05NumericTextBox.TabIndex = 44
        Me.F4806B1_C3_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L05NumericTextBox
        '
        Me.F4806B1_C4_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L05", True))
        Me.F4806B1_C4_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L05NumericTextBox.Name = "F4806B1_C4_L05NumericTextBox"
        Me.F4806B1_C4_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L05NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L05NumericTextBox.TabIndex = 45
        Me.F4806B1_C4_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L05NumericTextBox
        '
        Me.F4806B1_C5_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L05", True))
        Me.F4806B1_C5_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L05NumericTextBox.Name = "F4806B1_C5_L05NumericTextBox"
        Me.F4806B1_C5_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L05NumericTextBox.TabIndex = 46
        Me.F4806B1_C5_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L05NumericTextBox
        '
        Me.F4806B1_C6_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L05", True))
        Me.F4806B1_C6_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L05NumericTextBox.Name = "F4806B1_C6_L05NumericTextBox"
        Me.F4806B1_C6_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L05NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L05NumericTextBox.TabIndex = 47
        Me.F4806B1_C6_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L05NumericTextBox
        '
        Me.F4806B1_C7_L05NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L05", True))
        Me.F4806B1_C7_L05NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L05NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L05NumericTextBox.Name = "F4806B1_C7_L05NumericTextBox"
        Me.F4806B1_C7_L05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L05NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L05NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L05NumericTextBox.TabIndex = 48
        Me.F4806B1_C7_L05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L06NumericTextBox
        '
        Me.F4806B1_C1_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L06", True))
        Me.F4806B1_C1_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L06NumericTextBox.Name = "F4806B1_C1_L06NumericTextBox"
        Me.F4806B1_C1_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L06NumericTextBox.TabIndex = 49
        Me.F4806B1_C1_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L06NumericTextBox
        '
        Me.F4806B1_C2_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L06", True))
        Me.F4806B1_C2_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L06NumericTextBox.Name = "F4806B1_C2_L06NumericTextBox"
        Me.F4806B1_C2_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L06NumericTextBox.TabIndex = 50
        Me.F4806B1_C2_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L06NumericTextBox
        '
        Me.F4806B1_C3_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L06", True))
        Me.F4806B1_C3_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L06NumericTextBox.Name = "F4806B1_C3_L06NumericTextBox"
        Me.F4806B1_C3_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L06NumericTextBox.TabIndex = 51
        Me.F4806B1_C3_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L06NumericTextBox
        '
        Me.F4806B1_C4_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L06", True))
        Me.F4806B1_C4_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L06NumericTextBox.Name = "F4806B1_C4_L06NumericTextBox"
        Me.F4806B1_C4_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L06NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L06NumericTextBox.TabIndex = 52
        Me.F4806B1_C4_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L06NumericTextBox
        '
        Me.F4806B1_C5_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L06", True))
        Me.F4806B1_C5_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L06NumericTextBox.Name = "F4806B1_C5_L06NumericTextBox"
        Me.F4806B1_C5_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L06NumericTextBox.TabIndex = 53
        Me.F4806B1_C5_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L06NumericTextBox
        '
        Me.F4806B1_C6_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L06", True))
        Me.F4806B1_C6_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L06NumericTextBox.Name = "F4806B1_C6_L06NumericTextBox"
        Me.F4806B1_C6_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L06NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L06NumericTextBox.TabIndex = 54
        Me.F4806B1_C6_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L06NumericTextBox
        '
        Me.F4806B1_C7_L06NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L06", True))
        Me.F4806B1_C7_L06NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L06NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L06NumericTextBox.Name = "F4806B1_C7_L06NumericTextBox"
        Me.F4806B1_C7_L06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L06NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L06NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L06NumericTextBox.TabIndex = 55
        Me.F4806B1_C7_L06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L07NumericTextBox
        '
        Me.F4806B1_C1_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L07", True))
        Me.F4806B1_C1_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L07NumericTextBox.Name = "F4806B1_C1_L07NumericTextBox"
        Me.F4806B1_C1_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L07NumericTextBox.TabIndex = 56
        Me.F4806B1_C1_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L07NumericTextBox
        '
        Me.F4806B1_C2_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L07", True))
        Me.F4806B1_C2_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L07NumericTextBox.Name = "F4806B1_C2_L07NumericTextBox"
        Me.F4806B1_C2_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L07NumericTextBox.TabIndex = 57
        Me.F4806B1_C2_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L07NumericTextBox
        '
        Me.F4806B1_C3_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L07", True))
        Me.F4806B1_C3_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L07NumericTextBox.Name = "F4806B1_C3_L07NumericTextBox"
        Me.F4806B1_C3_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L07NumericTextBox.TabIndex = 58
        Me.F4806B1_C3_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L07NumericTextBox
        '
        Me.F4806B1_C4_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L07", True))
        Me.F4806B1_C4_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L07NumericTextBox.Name = "F4806B1_C4_L07NumericTextBox"
        Me.F4806B1_C4_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L07NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L07NumericTextBox.TabIndex = 59
        Me.F4806B1_C4_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L07NumericTextBox
        '
        Me.F4806B1_C5_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L07", True))
        Me.F4806B1_C5_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L07NumericTextBox.Name = "F4806B1_C5_L07NumericTextBox"
        Me.F4806B1_C5_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L07NumericTextBox.TabIndex = 60
        Me.F4806B1_C5_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L07NumericTextBox
        '
        Me.F4806B1_C6_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L07", True))
        Me.F4806B1_C6_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L07NumericTextBox.Name = "F4806B1_C6_L07NumericTextBox"
        Me.F4806B1_C6_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L07NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L07NumericTextBox.TabIndex = 61
        Me.F4806B1_C6_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L07NumericTextBox
        '
        Me.F4806B1_C7_L07NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L07", True))
        Me.F4806B1_C7_L07NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L07NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L07NumericTextBox.Name = "F4806B1_C7_L07NumericTextBox"
        Me.F4806B1_C7_L07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L07NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L07NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L07NumericTextBox.TabIndex = 62
        Me.F4806B1_C7_L07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L08NumericTextBox
        '
        Me.F4806B1_C1_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L08", True))
        Me.F4806B1_C1_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L08NumericTextBox.Name = "F4806B1_C1_L08NumericTextBox"
        Me.F4806B1_C1_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L08NumericTextBox.TabIndex = 63
        Me.F4806B1_C1_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L08NumericTextBox
        '
        Me.F4806B1_C2_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L08", True))
        Me.F4806B1_C2_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L08NumericTextBox.Name = "F4806B1_C2_L08NumericTextBox"
        Me.F4806B1_C2_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L08NumericTextBox.TabIndex = 64
        Me.F4806B1_C2_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L08NumericTextBox
        '
        Me.F4806B1_C3_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L08", True))
        Me.F4806B1_C3_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L08NumericTextBox.Name = "F4806B1_C3_L08NumericTextBox"
        Me.F4806B1_C3_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L08NumericTextBox.TabIndex = 65
        Me.F4806B1_C3_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L08NumericTextBox
        '
        Me.F4806B1_C4_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L08", True))
        Me.F4806B1_C4_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L08NumericTextBox.Name = "F4806B1_C4_L08NumericTextBox"
        Me.F4806B1_C4_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L08NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L08NumericTextBox.TabIndex = 66
        Me.F4806B1_C4_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L08NumericTextBox
        '
        Me.F4806B1_C5_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L08", True))
        Me.F4806B1_C5_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L08NumericTextBox.Name = "F4806B1_C5_L08NumericTextBox"
        Me.F4806B1_C5_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L08NumericTextBox.TabIndex = 67
        Me.F4806B1_C5_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L08NumericTextBox
        '
        Me.F4806B1_C6_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L08", True))
        Me.F4806B1_C6_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L08NumericTextBox.Name = "F4806B1_C6_L08NumericTextBox"
        Me.F4806B1_C6_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L08NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L08NumericTextBox.TabIndex = 68
        Me.F4806B1_C6_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L08NumericTextBox
        '
        Me.F4806B1_C7_L08NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L08", True))
        Me.F4806B1_C7_L08NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L08NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L08NumericTextBox.Name = "F4806B1_C7_L08NumericTextBox"
        Me.F4806B1_C7_L08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L08NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L08NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L08NumericTextBox.TabIndex = 69
        Me.F4806B1_C7_L08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L09NumericTextBox
        '
        Me.F4806B1_C1_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L09", True))
        Me.F4806B1_C1_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L09NumericTextBox.Name = "F4806B1_C1_L09NumericTextBox"
        Me.F4806B1_C1_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L09NumericTextBox.TabIndex = 70
        Me.F4806B1_C1_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L09NumericTextBox
        '
        Me.F4806B1_C2_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L09", True))
        Me.F4806B1_C2_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L09NumericTextBox.Name = "F4806B1_C2_L09NumericTextBox"
        Me.F4806B1_C2_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L09NumericTextBox.TabIndex = 71
        Me.F4806B1_C2_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L09NumericTextBox
        '
        Me.F4806B1_C3_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L09", True))
        Me.F4806B1_C3_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L09NumericTextBox.Name = "F4806B1_C3_L09NumericTextBox"
        Me.F4806B1_C3_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L09NumericTextBox.TabIndex = 72
        Me.F4806B1_C3_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L09NumericTextBox
        '
        Me.F4806B1_C4_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L09", True))
        Me.F4806B1_C4_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L09NumericTextBox.Name = "F4806B1_C4_L09NumericTextBox"
        Me.F4806B1_C4_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L09NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L09NumericTextBox.TabIndex = 73
        Me.F4806B1_C4_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L09NumericTextBox
        '
        Me.F4806B1_C5_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L09", True))
        Me.F4806B1_C5_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L09NumericTextBox.Name = "F4806B1_C5_L09NumericTextBox"
        Me.F4806B1_C5_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L09NumericTextBox.TabIndex = 74
        Me.F4806B1_C5_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L09NumericTextBox
        '
        Me.F4806B1_C6_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L09", True))
        Me.F4806B1_C6_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L09NumericTextBox.Name = "F4806B1_C6_L09NumericTextBox"
        Me.F4806B1_C6_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L09NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L09NumericTextBox.TabIndex = 75
        Me.F4806B1_C6_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L09NumericTextBox
        '
        Me.F4806B1_C7_L09NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L09", True))
        Me.F4806B1_C7_L09NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L09NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L09NumericTextBox.Name = "F4806B1_C7_L09NumericTextBox"
        Me.F4806B1_C7_L09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L09NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L09NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L09NumericTextBox.TabIndex = 76
        Me.F4806B1_C7_L09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_L10NumericTextBox
        '
        Me.F4806B1_C1_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C1_L10", True))
        Me.F4806B1_C1_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_L10NumericTextBox.Name = "F4806B1_C1_L10NumericTextBox"
        Me.F4806B1_C1_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_L10NumericTextBox.TabIndex = 77
        Me.F4806B1_C1_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_L10NumericTextBox
        '
        Me.F4806B1_C2_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C2_L10", True))
        Me.F4806B1_C2_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_L10NumericTextBox.Name = "F4806B1_C2_L10NumericTextBox"
        Me.F4806B1_C2_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_L10NumericTextBox.TabIndex = 78
        Me.F4806B1_C2_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C3_L10NumericTextBox
        '
        Me.F4806B1_C3_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C3_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C3_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C3_L10", True))
        Me.F4806B1_C3_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C3_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C3_L10NumericTextBox.Name = "F4806B1_C3_L10NumericTextBox"
        Me.F4806B1_C3_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C3_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C3_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C3_L10NumericTextBox.TabIndex = 79
        Me.F4806B1_C3_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C4_L10NumericTextBox
        '
        Me.F4806B1_C4_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C4_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C4_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C4_L10", True))
        Me.F4806B1_C4_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C4_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C4_L10NumericTextBox.Name = "F4806B1_C4_L10NumericTextBox"
        Me.F4806B1_C4_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C4_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C4_L10NumericTextBox.ReadOnly = True
        Me.F4806B1_C4_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C4_L10NumericTextBox.TabIndex = 80
        Me.F4806B1_C4_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_L10NumericTextBox
        '
        Me.F4806B1_C5_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C5_L10", True))
        Me.F4806B1_C5_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_L10NumericTextBox.Name = "F4806B1_C5_L10NumericTextBox"
        Me.F4806B1_C5_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_L10NumericTextBox.TabIndex = 81
        Me.F4806B1_C5_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C6_L10NumericTextBox
        '
        Me.F4806B1_C6_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C6_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C6_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C6_L10", True))
        Me.F4806B1_C6_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C6_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C6_L10NumericTextBox.Name = "F4806B1_C6_L10NumericTextBox"
        Me.F4806B1_C6_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C6_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C6_L10NumericTextBox.ReadOnly = True
        Me.F4806B1_C6_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C6_L10NumericTextBox.TabIndex = 82
        Me.F4806B1_C6_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C7_L10NumericTextBox
        '
        Me.F4806B1_C7_L10NumericTextBox.AllowNegatives = True
        Me.F4806B1_C7_L10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C7_L10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1_C7_L10", True))
        Me.F4806B1_C7_L10NumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C7_L10NumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C7_L10NumericTextBox.Name = "F4806B1_C7_L10NumericTextBox"
        Me.F4806B1_C7_L10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C7_L10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C7_L10NumericTextBox.ReadOnly = True
        Me.F4806B1_C7_L10NumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C7_L10NumericTextBox.TabIndex = 83
        Me.F4806B1_C7_L10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C1_TotalNumericTextBox
        '
        Me.F4806B1_C1_TotalNumericTextBox.AllowNegatives = True
        Me.F4806B1_C1_TotalNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C1_TotalNumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C1_TotalNumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C1_TotalNumericTextBox.Name = "F4806B1_C1_TotalNumericTextBox"
        Me.F4806B1_C1_TotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C1_TotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C1_TotalNumericTextBox.ReadOnly = True
        Me.F4806B1_C1_TotalNumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C1_TotalNumericTextBox.TabIndex = 84
        Me.F4806B1_C1_TotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C2_TotalNumericTextBox
        '
        Me.F4806B1_C2_TotalNumericTextBox.AllowNegatives = True
        Me.F4806B1_C2_TotalNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C2_TotalNumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C2_TotalNumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C2_TotalNumericTextBox.Name = "F4806B1_C2_TotalNumericTextBox"
        Me.F4806B1_C2_TotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C2_TotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C2_TotalNumericTextBox.ReadOnly = True
        Me.F4806B1_C2_TotalNumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C2_TotalNumericTextBox.TabIndex = 85
        Me.F4806B1_C2_TotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F4806B1_C5_TotalNumericTextBox
        '
        Me.F4806B1_C5_TotalNumericTextBox.AllowNegatives = True
        Me.F4806B1_C5_TotalNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1_C5_TotalNumericTextBox.DecimalPlaces = 2
        Me.F4806B1_C5_TotalNumericTextBox.DisplayAllDecimals = True
        Me.F4806B1_C5_TotalNumericTextBox.Name = "F4806B1_C5_TotalNumericTextBox"
        Me.F4806B1_C5_TotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.F4806B1_C5_TotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.F4806B1_C5_TotalNumericTextBox.ReadOnly = True
        Me.F4806B1_C5_TotalNumericTextBox.ShowNegativeColor = True
        Me.F4806B1_C5_TotalNumericTextBox.TabIndex = 86
        Me.F4806B1_C5_TotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CollapsablePanel3
        '
        Me.CollapsablePanel3.AnimationRate = 20
        Me.CollapsablePanel3.Controls.Add(Me.TableLayoutPanel3)
        Me.CollapsablePanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel3.HeaderIndent = 0
        Me.CollapsablePanel3.HeaderText = "Part 2 - Deposits and Tax Withheld"
        Me.CollapsablePanel3.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel3.IsCollapsed = False
        Me.CollapsablePanel3.Name = "CollapsablePanel3"
        Me.CollapsablePanel3.ShowEffect = False
        Me.CollapsablePanel3.ShowHelp = False
        Me.CollapsablePanel3.Size = New System.Drawing.Size(900, 490)
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowCount = 17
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
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label29, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid01NumericTextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith01NumericTextBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep01NumericTextBox, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff01NumericTextBox, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid02NumericTextBox, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith02NumericTextBox, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep02NumericTextBox, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff02NumericTextBox, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid03NumericTextBox, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith03NumericTextBox, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep03NumericTextBox, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff03NumericTextBox, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid04NumericTextBox, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith04NumericTextBox, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep04NumericTextBox, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff04NumericTextBox, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid05NumericTextBox, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith05NumericTextBox, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep05NumericTextBox, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff05NumericTextBox, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid06NumericTextBox, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith06NumericTextBox, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep06NumericTextBox, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff06NumericTextBox, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label36, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid07NumericTextBox, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith07NumericTextBox, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep07NumericTextBox, 3, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff07NumericTextBox, 4, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label37, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid08NumericTextBox, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith08NumericTextBox, 2, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep08NumericTextBox, 3, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff08NumericTextBox, 4, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid09NumericTextBox, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith09NumericTextBox, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep09NumericTextBox, 3, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff09NumericTextBox, 4, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid10NumericTextBox, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith10NumericTextBox, 2, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep10NumericTextBox, 3, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff10NumericTextBox, 4, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid11NumericTextBox, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith11NumericTextBox, 2, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep11NumericTextBox, 3, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff11NumericTextBox, 4, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaid12NumericTextBox, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWith12NumericTextBox, 2, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDep12NumericTextBox, 3, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Diff12NumericTextBox, 4, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxPaidTotalNumericTextBox, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxWithTotalNumericTextBox, 2, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.TaxDepTotalNumericTextBox, 3, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.AmountToPaidNumericTextBox, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.Label45, 0, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.CreditForwardNumericTextBox, 1, 16)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label26
        '
        Me.Label26.AutoSize = False
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Tax paid"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = False
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Tax withheld"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = False
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Tax deposited"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = False
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Difference"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = False
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "January"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = False
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "February"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = False
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "March"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = False
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "April"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = False
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "May"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = False
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "June"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = False
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "July"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = False
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "August"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = False
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "September"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = False
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "October"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = False
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "November"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = False
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "December"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = False
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Total"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = False
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Amount to be paid:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = False
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Credit to carry forward:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxPaid01NumericTextBox
        '
        Me.TaxPaid01NumericTextBox.AllowNegatives = True
        Me.TaxPaid01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid01", True))
        Me.TaxPaid01NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid01NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid01NumericTextBox.Name = "TaxPaid01NumericTextBox"
        Me.TaxPaid01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid01NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid01NumericTextBox.TabIndex = 87
        Me.TaxPaid01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith01NumericTextBox
        '
        Me.TaxWith01NumericTextBox.AllowNegatives = True
        Me.TaxWith01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith01", True))
        Me.TaxWith01NumericTextBox.DecimalPlaces = 2
        Me.TaxWith01NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith01NumericTextBox.Name = "TaxWith01NumericTextBox"
        Me.TaxWith01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith01NumericTextBox.ShowNegativeColor = True
        Me.TaxWith01NumericTextBox.TabIndex = 88
        Me.TaxWith01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep01NumericTextBox
        '
        Me.TaxDep01NumericTextBox.AllowNegatives = True
        Me.TaxDep01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep01", True))
        Me.TaxDep01NumericTextBox.DecimalPlaces = 2
        Me.TaxDep01NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep01NumericTextBox.Name = "TaxDep01NumericTextBox"
        Me.TaxDep01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep01NumericTextBox.ShowNegativeColor = True
        Me.TaxDep01NumericTextBox.TabIndex = 89
        Me.TaxDep01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff01NumericTextBox
        '
        Me.Diff01NumericTextBox.AllowNegatives = True
        Me.Diff01NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff01NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff01", True))
        Me.Diff01NumericTextBox.DecimalPlaces = 2
        Me.Diff01NumericTextBox.DisplayAllDecimals = True
        Me.Diff01NumericTextBox.Name = "Diff01NumericTextBox"
        Me.Diff01NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff01NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff01NumericTextBox.ReadOnly = True
        Me.Diff01NumericTextBox.ShowNegativeColor = True
        Me.Diff01NumericTextBox.TabIndex = 90
        Me.Diff01NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid02NumericTextBox
        '
        Me.TaxPaid02NumericTextBox.AllowNegatives = True
        Me.TaxPaid02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid02", True))
        Me.TaxPaid02NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid02NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid02NumericTextBox.Name = "TaxPaid02NumericTextBox"
        Me.TaxPaid02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid02NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid02NumericTextBox.TabIndex = 91
        Me.TaxPaid02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith02NumericTextBox
        '
        Me.TaxWith02NumericTextBox.AllowNegatives = True
        Me.TaxWith02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith02", True))
        Me.TaxWith02NumericTextBox.DecimalPlaces = 2
        Me.TaxWith02NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith02NumericTextBox.Name = "TaxWith02NumericTextBox"
        Me.TaxWith02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith02NumericTextBox.ShowNegativeColor = True
        Me.TaxWith02NumericTextBox.TabIndex = 92
        Me.TaxWith02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep02NumericTextBox
        '
        Me.TaxDep02NumericTextBox.AllowNegatives = True
        Me.TaxDep02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep02", True))
        Me.TaxDep02NumericTextBox.DecimalPlaces = 2
        Me.TaxDep02NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep02NumericTextBox.Name = "TaxDep02NumericTextBox"
        Me.TaxDep02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep02NumericTextBox.ShowNegativeColor = True
        Me.TaxDep02NumericTextBox.TabIndex = 93
        Me.TaxDep02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff02NumericTextBox
        '
        Me.Diff02NumericTextBox.AllowNegatives = True
        Me.Diff02NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff02NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff02", True))
        Me.Diff02NumericTextBox.DecimalPlaces = 2
        Me.Diff02NumericTextBox.DisplayAllDecimals = True
        Me.Diff02NumericTextBox.Name = "Diff02NumericTextBox"
        Me.Diff02NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff02NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff02NumericTextBox.ReadOnly = True
        Me.Diff02NumericTextBox.ShowNegativeColor = True
        Me.Diff02NumericTextBox.TabIndex = 94
        Me.Diff02NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid03NumericTextBox
        '
        Me.TaxPaid03NumericTextBox.AllowNegatives = True
        Me.TaxPaid03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid03", True))
        Me.TaxPaid03NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid03NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid03NumericTextBox.Name = "TaxPaid03NumericTextBox"
        Me.TaxPaid03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid03NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid03NumericTextBox.TabIndex = 95
        Me.TaxPaid03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith03NumericTextBox
        '
        Me.TaxWith03NumericTextBox.AllowNegatives = True
        Me.TaxWith03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith03", True))
        Me.TaxWith03NumericTextBox.DecimalPlaces = 2
        Me.TaxWith03NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith03NumericTextBox.Name = "TaxWith03NumericTextBox"
        Me.TaxWith03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith03NumericTextBox.ShowNegativeColor = True
        Me.TaxWith03NumericTextBox.TabIndex = 96
        Me.TaxWith03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep03NumericTextBox
        '
        Me.TaxDep03NumericTextBox.AllowNegatives = True
        Me.TaxDep03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep03", True))
        Me.TaxDep03NumericTextBox.DecimalPlaces = 2
        Me.TaxDep03NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep03NumericTextBox.Name = "TaxDep03NumericTextBox"
        Me.TaxDep03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep03NumericTextBox.ShowNegativeColor = True
        Me.TaxDep03NumericTextBox.TabIndex = 97
        Me.TaxDep03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff03NumericTextBox
        '
        Me.Diff03NumericTextBox.AllowNegatives = True
        Me.Diff03NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff03NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff03", True))
        Me.Diff03NumericTextBox.DecimalPlaces = 2
        Me.Diff03NumericTextBox.DisplayAllDecimals = True
        Me.Diff03NumericTextBox.Name = "Diff03NumericTextBox"
        Me.Diff03NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff03NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff03NumericTextBox.ReadOnly = True
        Me.Diff03NumericTextBox.ShowNegativeColor = True
        Me.Diff03NumericTextBox.TabIndex = 98
        Me.Diff03NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid04NumericTextBox
        '
        Me.TaxPaid04NumericTextBox.AllowNegatives = True
        Me.TaxPaid04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid04", True))
        Me.TaxPaid04NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid04NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid04NumericTextBox.Name = "TaxPaid04NumericTextBox"
        Me.TaxPaid04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid04NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid04NumericTextBox.TabIndex = 99
        Me.TaxPaid04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith04NumericTextBox
        '
        Me.TaxWith04NumericTextBox.AllowNegatives = True
        Me.TaxWith04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith04", True))
        Me.TaxWith04NumericTextBox.DecimalPlaces = 2
        Me.TaxWith04NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith04NumericTextBox.Name = "TaxWith04NumericTextBox"
        Me.TaxWith04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith04NumericTextBox.ShowNegativeColor = True
        Me.TaxWith04NumericTextBox.TabIndex = 100
        Me.TaxWith04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep04NumericTextBox
        '
        Me.TaxDep04NumericTextBox.AllowNegatives = True
        Me.TaxDep04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep04", True))
        Me.TaxDep04NumericTextBox.DecimalPlaces = 2
        Me.TaxDep04NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep04NumericTextBox.Name = "TaxDep04NumericTextBox"
        Me.TaxDep04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep04NumericTextBox.ShowNegativeColor = True
        Me.TaxDep04NumericTextBox.TabIndex = 101
        Me.TaxDep04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff04NumericTextBox
        '
        Me.Diff04NumericTextBox.AllowNegatives = True
        Me.Diff04NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff04NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff04", True))
        Me.Diff04NumericTextBox.DecimalPlaces = 2
        Me.Diff04NumericTextBox.DisplayAllDecimals = True
        Me.Diff04NumericTextBox.Name = "Diff04NumericTextBox"
        Me.Diff04NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff04NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff04NumericTextBox.ReadOnly = True
        Me.Diff04NumericTextBox.ShowNegativeColor = True
        Me.Diff04NumericTextBox.TabIndex = 102
        Me.Diff04NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid05NumericTextBox
        '
        Me.TaxPaid05NumericTextBox.AllowNegatives = True
        Me.TaxPaid05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid05", True))
        Me.TaxPaid05NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid05NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid05NumericTextBox.Name = "TaxPaid05NumericTextBox"
        Me.TaxPaid05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid05NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid05NumericTextBox.TabIndex = 103
        Me.TaxPaid05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith05NumericTextBox
        '
        Me.TaxWith05NumericTextBox.AllowNegatives = True
        Me.TaxWith05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith05", True))
        Me.TaxWith05NumericTextBox.DecimalPlaces = 2
        Me.TaxWith05NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith05NumericTextBox.Name = "TaxWith05NumericTextBox"
        Me.TaxWith05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith05NumericTextBox.ShowNegativeColor = True
        Me.TaxWith05NumericTextBox.TabIndex = 104
        Me.TaxWith05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep05NumericTextBox
        '
        Me.TaxDep05NumericTextBox.AllowNegatives = True
        Me.TaxDep05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep05", True))
        Me.TaxDep05NumericTextBox.DecimalPlaces = 2
        Me.TaxDep05NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep05NumericTextBox.Name = "TaxDep05NumericTextBox"
        Me.TaxDep05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep05NumericTextBox.ShowNegativeColor = True
        Me.TaxDep05NumericTextBox.TabIndex = 105
        Me.TaxDep05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff05NumericTextBox
        '
        Me.Diff05NumericTextBox.AllowNegatives = True
        Me.Diff05NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff05NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff05", True))
        Me.Diff05NumericTextBox.DecimalPlaces = 2
        Me.Diff05NumericTextBox.DisplayAllDecimals = True
        Me.Diff05NumericTextBox.Name = "Diff05NumericTextBox"
        Me.Diff05NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff05NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff05NumericTextBox.ReadOnly = True
        Me.Diff05NumericTextBox.ShowNegativeColor = True
        Me.Diff05NumericTextBox.TabIndex = 106
        Me.Diff05NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid06NumericTextBox
        '
        Me.TaxPaid06NumericTextBox.AllowNegatives = True
        Me.TaxPaid06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid06", True))
        Me.TaxPaid06NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid06NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid06NumericTextBox.Name = "TaxPaid06NumericTextBox"
        Me.TaxPaid06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid06NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid06NumericTextBox.TabIndex = 107
        Me.TaxPaid06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith06NumericTextBox
        '
        Me.TaxWith06NumericTextBox.AllowNegatives = True
        Me.TaxWith06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith06", True))
        Me.TaxWith06NumericTextBox.DecimalPlaces = 2
        Me.TaxWith06NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith06NumericTextBox.Name = "TaxWith06NumericTextBox"
        Me.TaxWith06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith06NumericTextBox.ShowNegativeColor = True
        Me.TaxWith06NumericTextBox.TabIndex = 108
        Me.TaxWith06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep06NumericTextBox
        '
        Me.TaxDep06NumericTextBox.AllowNegatives = True
        Me.TaxDep06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep06", True))
        Me.TaxDep06NumericTextBox.DecimalPlaces = 2
        Me.TaxDep06NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep06NumericTextBox.Name = "TaxDep06NumericTextBox"
        Me.TaxDep06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep06NumericTextBox.ShowNegativeColor = True
        Me.TaxDep06NumericTextBox.TabIndex = 109
        Me.TaxDep06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff06NumericTextBox
        '
        Me.Diff06NumericTextBox.AllowNegatives = True
        Me.Diff06NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff06NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff06", True))
        Me.Diff06NumericTextBox.DecimalPlaces = 2
        Me.Diff06NumericTextBox.DisplayAllDecimals = True
        Me.Diff06NumericTextBox.Name = "Diff06NumericTextBox"
        Me.Diff06NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff06NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff06NumericTextBox.ReadOnly = True
        Me.Diff06NumericTextBox.ShowNegativeColor = True
        Me.Diff06NumericTextBox.TabIndex = 110
        Me.Diff06NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid07NumericTextBox
        '
        Me.TaxPaid07NumericTextBox.AllowNegatives = True
        Me.TaxPaid07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid07", True))
        Me.TaxPaid07NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid07NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid07NumericTextBox.Name = "TaxPaid07NumericTextBox"
        Me.TaxPaid07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid07NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid07NumericTextBox.TabIndex = 111
        Me.TaxPaid07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith07NumericTextBox
        '
        Me.TaxWith07NumericTextBox.AllowNegatives = True
        Me.TaxWith07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith07", True))
        Me.TaxWith07NumericTextBox.DecimalPlaces = 2
        Me.TaxWith07NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith07NumericTextBox.Name = "TaxWith07NumericTextBox"
        Me.TaxWith07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith07NumericTextBox.ShowNegativeColor = True
        Me.TaxWith07NumericTextBox.TabIndex = 112
        Me.TaxWith07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep07NumericTextBox
        '
        Me.TaxDep07NumericTextBox.AllowNegatives = True
        Me.TaxDep07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep07", True))
        Me.TaxDep07NumericTextBox.DecimalPlaces = 2
        Me.TaxDep07NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep07NumericTextBox.Name = "TaxDep07NumericTextBox"
        Me.TaxDep07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep07NumericTextBox.ShowNegativeColor = True
        Me.TaxDep07NumericTextBox.TabIndex = 113
        Me.TaxDep07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff07NumericTextBox
        '
        Me.Diff07NumericTextBox.AllowNegatives = True
        Me.Diff07NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff07NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff07", True))
        Me.Diff07NumericTextBox.DecimalPlaces = 2
        Me.Diff07NumericTextBox.DisplayAllDecimals = True
        Me.Diff07NumericTextBox.Name = "Diff07NumericTextBox"
        Me.Diff07NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff07NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff07NumericTextBox.ReadOnly = True
        Me.Diff07NumericTextBox.ShowNegativeColor = True
        Me.Diff07NumericTextBox.TabIndex = 114
        Me.Diff07NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid08NumericTextBox
        '
        Me.TaxPaid08NumericTextBox.AllowNegatives = True
        Me.TaxPaid08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid08", True))
        Me.TaxPaid08NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid08NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid08NumericTextBox.Name = "TaxPaid08NumericTextBox"
        Me.TaxPaid08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid08NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid08NumericTextBox.TabIndex = 115
        Me.TaxPaid08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith08NumericTextBox
        '
        Me.TaxWith08NumericTextBox.AllowNegatives = True
        Me.TaxWith08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith08", True))
        Me.TaxWith08NumericTextBox.DecimalPlaces = 2
        Me.TaxWith08NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith08NumericTextBox.Name = "TaxWith08NumericTextBox"
        Me.TaxWith08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith08NumericTextBox.ShowNegativeColor = True
        Me.TaxWith08NumericTextBox.TabIndex = 116
        Me.TaxWith08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep08NumericTextBox
        '
        Me.TaxDep08NumericTextBox.AllowNegatives = True
        Me.TaxDep08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep08", True))
        Me.TaxDep08NumericTextBox.DecimalPlaces = 2
        Me.TaxDep08NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep08NumericTextBox.Name = "TaxDep08NumericTextBox"
        Me.TaxDep08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep08NumericTextBox.ShowNegativeColor = True
        Me.TaxDep08NumericTextBox.TabIndex = 117
        Me.TaxDep08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff08NumericTextBox
        '
        Me.Diff08NumericTextBox.AllowNegatives = True
        Me.Diff08NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff08NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff08", True))
        Me.Diff08NumericTextBox.DecimalPlaces = 2
        Me.Diff08NumericTextBox.DisplayAllDecimals = True
        Me.Diff08NumericTextBox.Name = "Diff08NumericTextBox"
        Me.Diff08NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff08NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff08NumericTextBox.ReadOnly = True
        Me.Diff08NumericTextBox.ShowNegativeColor = True
        Me.Diff08NumericTextBox.TabIndex = 118
        Me.Diff08NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid09NumericTextBox
        '
        Me.TaxPaid09NumericTextBox.AllowNegatives = True
        Me.TaxPaid09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid09", True))
        Me.TaxPaid09NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid09NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid09NumericTextBox.Name = "TaxPaid09NumericTextBox"
        Me.TaxPaid09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid09NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid09NumericTextBox.TabIndex = 119
        Me.TaxPaid09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith09NumericTextBox
        '
        Me.TaxWith09NumericTextBox.AllowNegatives = True
        Me.TaxWith09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith09", True))
        Me.TaxWith09NumericTextBox.DecimalPlaces = 2
        Me.TaxWith09NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith09NumericTextBox.Name = "TaxWith09NumericTextBox"
        Me.TaxWith09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith09NumericTextBox.ShowNegativeColor = True
        Me.TaxWith09NumericTextBox.TabIndex = 120
        Me.TaxWith09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep09NumericTextBox
        '
        Me.TaxDep09NumericTextBox.AllowNegatives = True
        Me.TaxDep09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep09", True))
        Me.TaxDep09NumericTextBox.DecimalPlaces = 2
        Me.TaxDep09NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep09NumericTextBox.Name = "TaxDep09NumericTextBox"
        Me.TaxDep09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep09NumericTextBox.ShowNegativeColor = True
        Me.TaxDep09NumericTextBox.TabIndex = 121
        Me.TaxDep09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff09NumericTextBox
        '
        Me.Diff09NumericTextBox.AllowNegatives = True
        Me.Diff09NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff09NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff09", True))
        Me.Diff09NumericTextBox.DecimalPlaces = 2
        Me.Diff09NumericTextBox.DisplayAllDecimals = True
        Me.Diff09NumericTextBox.Name = "Diff09NumericTextBox"
        Me.Diff09NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff09NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff09NumericTextBox.ReadOnly = True
        Me.Diff09NumericTextBox.ShowNegativeColor = True
        Me.Diff09NumericTextBox.TabIndex = 122
        Me.Diff09NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid10NumericTextBox
        '
        Me.TaxPaid10NumericTextBox.AllowNegatives = True
        Me.TaxPaid10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid10", True))
        Me.TaxPaid10NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid10NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid10NumericTextBox.Name = "TaxPaid10NumericTextBox"
        Me.TaxPaid10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid10NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid10NumericTextBox.TabIndex = 123
        Me.TaxPaid10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith10NumericTextBox
        '
        Me.TaxWith10NumericTextBox.AllowNegatives = True
        Me.TaxWith10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith10", True))
        Me.TaxWith10NumericTextBox.DecimalPlaces = 2
        Me.TaxWith10NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith10NumericTextBox.Name = "TaxWith10NumericTextBox"
        Me.TaxWith10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith10NumericTextBox.ShowNegativeColor = True
        Me.TaxWith10NumericTextBox.TabIndex = 124
        Me.TaxWith10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep10NumericTextBox
        '
        Me.TaxDep10NumericTextBox.AllowNegatives = True
        Me.TaxDep10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep10", True))
        Me.TaxDep10NumericTextBox.DecimalPlaces = 2
        Me.TaxDep10NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep10NumericTextBox.Name = "TaxDep10NumericTextBox"
        Me.TaxDep10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep10NumericTextBox.ShowNegativeColor = True
        Me.TaxDep10NumericTextBox.TabIndex = 125
        Me.TaxDep10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff10NumericTextBox
        '
        Me.Diff10NumericTextBox.AllowNegatives = True
        Me.Diff10NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff10NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff10", True))
        Me.Diff10NumericTextBox.DecimalPlaces = 2
        Me.Diff10NumericTextBox.DisplayAllDecimals = True
        Me.Diff10NumericTextBox.Name = "Diff10NumericTextBox"
        Me.Diff10NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff10NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff10NumericTextBox.ReadOnly = True
        Me.Diff10NumericTextBox.ShowNegativeColor = True
        Me.Diff10NumericTextBox.TabIndex = 126
        Me.Diff10NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid11NumericTextBox
        '
        Me.TaxPaid11NumericTextBox.AllowNegatives = True
        Me.TaxPaid11NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid11", True))
        Me.TaxPaid11NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid11NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid11NumericTextBox.Name = "TaxPaid11NumericTextBox"
        Me.TaxPaid11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid11NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid11NumericTextBox.TabIndex = 127
        Me.TaxPaid11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith11NumericTextBox
        '
        Me.TaxWith11NumericTextBox.AllowNegatives = True
        Me.TaxWith11NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith11", True))
        Me.TaxWith11NumericTextBox.DecimalPlaces = 2
        Me.TaxWith11NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith11NumericTextBox.Name = "TaxWith11NumericTextBox"
        Me.TaxWith11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith11NumericTextBox.ShowNegativeColor = True
        Me.TaxWith11NumericTextBox.TabIndex = 128
        Me.TaxWith11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep11NumericTextBox
        '
        Me.TaxDep11NumericTextBox.AllowNegatives = True
        Me.TaxDep11NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep11", True))
        Me.TaxDep11NumericTextBox.DecimalPlaces = 2
        Me.TaxDep11NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep11NumericTextBox.Name = "TaxDep11NumericTextBox"
        Me.TaxDep11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep11NumericTextBox.ShowNegativeColor = True
        Me.TaxDep11NumericTextBox.TabIndex = 129
        Me.TaxDep11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff11NumericTextBox
        '
        Me.Diff11NumericTextBox.AllowNegatives = True
        Me.Diff11NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff11NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff11", True))
        Me.Diff11NumericTextBox.DecimalPlaces = 2
        Me.Diff11NumericTextBox.DisplayAllDecimals = True
        Me.Diff11NumericTextBox.Name = "Diff11NumericTextBox"
        Me.Diff11NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff11NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff11NumericTextBox.ReadOnly = True
        Me.Diff11NumericTextBox.ShowNegativeColor = True
        Me.Diff11NumericTextBox.TabIndex = 130
        Me.Diff11NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaid12NumericTextBox
        '
        Me.TaxPaid12NumericTextBox.AllowNegatives = True
        Me.TaxPaid12NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaid12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaid12", True))
        Me.TaxPaid12NumericTextBox.DecimalPlaces = 2
        Me.TaxPaid12NumericTextBox.DisplayAllDecimals = True
        Me.TaxPaid12NumericTextBox.Name = "TaxPaid12NumericTextBox"
        Me.TaxPaid12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaid12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaid12NumericTextBox.ShowNegativeColor = True
        Me.TaxPaid12NumericTextBox.TabIndex = 131
        Me.TaxPaid12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWith12NumericTextBox
        '
        Me.TaxWith12NumericTextBox.AllowNegatives = True
        Me.TaxWith12NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWith12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWith12", True))
        Me.TaxWith12NumericTextBox.DecimalPlaces = 2
        Me.TaxWith12NumericTextBox.DisplayAllDecimals = True
        Me.TaxWith12NumericTextBox.Name = "TaxWith12NumericTextBox"
        Me.TaxWith12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWith12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWith12NumericTextBox.ShowNegativeColor = True
        Me.TaxWith12NumericTextBox.TabIndex = 132
        Me.TaxWith12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDep12NumericTextBox
        '
        Me.TaxDep12NumericTextBox.AllowNegatives = True
        Me.TaxDep12NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDep12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDep12", True))
        Me.TaxDep12NumericTextBox.DecimalPlaces = 2
        Me.TaxDep12NumericTextBox.DisplayAllDecimals = True
        Me.TaxDep12NumericTextBox.Name = "TaxDep12NumericTextBox"
        Me.TaxDep12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDep12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDep12NumericTextBox.ShowNegativeColor = True
        Me.TaxDep12NumericTextBox.TabIndex = 133
        Me.TaxDep12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Diff12NumericTextBox
        '
        Me.Diff12NumericTextBox.AllowNegatives = True
        Me.Diff12NumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Diff12NumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "Diff12", True))
        Me.Diff12NumericTextBox.DecimalPlaces = 2
        Me.Diff12NumericTextBox.DisplayAllDecimals = True
        Me.Diff12NumericTextBox.Name = "Diff12NumericTextBox"
        Me.Diff12NumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.Diff12NumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.Diff12NumericTextBox.ReadOnly = True
        Me.Diff12NumericTextBox.ShowNegativeColor = True
        Me.Diff12NumericTextBox.TabIndex = 134
        Me.Diff12NumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxPaidTotalNumericTextBox
        '
        Me.TaxPaidTotalNumericTextBox.AllowNegatives = True
        Me.TaxPaidTotalNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxPaidTotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxPaidTotal", True))
        Me.TaxPaidTotalNumericTextBox.DecimalPlaces = 2
        Me.TaxPaidTotalNumericTextBox.DisplayAllDecimals = True
        Me.TaxPaidTotalNumericTextBox.Name = "TaxPaidTotalNumericTextBox"
        Me.TaxPaidTotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxPaidTotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxPaidTotalNumericTextBox.ReadOnly = True
        Me.TaxPaidTotalNumericTextBox.ShowNegativeColor = True
        Me.TaxPaidTotalNumericTextBox.TabIndex = 135
        Me.TaxPaidTotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxWithTotalNumericTextBox
        '
        Me.TaxWithTotalNumericTextBox.AllowNegatives = True
        Me.TaxWithTotalNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxWithTotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxWithTotal", True))
        Me.TaxWithTotalNumericTextBox.DecimalPlaces = 2
        Me.TaxWithTotalNumericTextBox.DisplayAllDecimals = True
        Me.TaxWithTotalNumericTextBox.Name = "TaxWithTotalNumericTextBox"
        Me.TaxWithTotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxWithTotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxWithTotalNumericTextBox.ReadOnly = True
        Me.TaxWithTotalNumericTextBox.ShowNegativeColor = True
        Me.TaxWithTotalNumericTextBox.TabIndex = 136
        Me.TaxWithTotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxDepTotalNumericTextBox
        '
        Me.TaxDepTotalNumericTextBox.AllowNegatives = True
        Me.TaxDepTotalNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxDepTotalNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "TaxDepTotal", True))
        Me.TaxDepTotalNumericTextBox.DecimalPlaces = 2
        Me.TaxDepTotalNumericTextBox.DisplayAllDecimals = True
        Me.TaxDepTotalNumericTextBox.Name = "TaxDepTotalNumericTextBox"
        Me.TaxDepTotalNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.TaxDepTotalNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.TaxDepTotalNumericTextBox.ReadOnly = True
        Me.TaxDepTotalNumericTextBox.ShowNegativeColor = True
        Me.TaxDepTotalNumericTextBox.TabIndex = 137
        Me.TaxDepTotalNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AmountToPaidNumericTextBox
        '
        Me.AmountToPaidNumericTextBox.AllowNegatives = True
        Me.AmountToPaidNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmountToPaidNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "AmountToPaid", True))
        Me.AmountToPaidNumericTextBox.DecimalPlaces = 2
        Me.AmountToPaidNumericTextBox.DisplayAllDecimals = True
        Me.AmountToPaidNumericTextBox.Name = "AmountToPaidNumericTextBox"
        Me.AmountToPaidNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.AmountToPaidNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.AmountToPaidNumericTextBox.ReadOnly = True
        Me.AmountToPaidNumericTextBox.ShowNegativeColor = True
        Me.AmountToPaidNumericTextBox.TabIndex = 138
        Me.AmountToPaidNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CreditForwardNumericTextBox
        '
        Me.CreditForwardNumericTextBox.AllowNegatives = True
        Me.CreditForwardNumericTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreditForwardNumericTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "CreditForward", True))
        Me.CreditForwardNumericTextBox.DecimalPlaces = 2
        Me.CreditForwardNumericTextBox.DisplayAllDecimals = True
        Me.CreditForwardNumericTextBox.Name = "CreditForwardNumericTextBox"
        Me.CreditForwardNumericTextBox.NegativeColor = System.Drawing.Color.Red
        Me.CreditForwardNumericTextBox.NegativeSign = VALRENO.Forms.NumericTextBox.NegativeSignType.TRAILING
        Me.CreditForwardNumericTextBox.ReadOnly = True
        Me.CreditForwardNumericTextBox.ShowNegativeColor = True
        Me.CreditForwardNumericTextBox.TabIndex = 139
        Me.CreditForwardNumericTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CollapsablePanel4
        '
        Me.CollapsablePanel4.AnimationRate = 20
        Me.CollapsablePanel4.Controls.Add(Me.TableLayoutPanel5)
        Me.CollapsablePanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.CollapsablePanel4.HeaderIndent = 0
        Me.CollapsablePanel4.HeaderText = "Signature"
        Me.CollapsablePanel4.HeadingTextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CollapsablePanel4.IsCollapsed = False
        Me.CollapsablePanel4.Name = "CollapsablePanel4"
        Me.CollapsablePanel4.ShowEffect = False
        Me.CollapsablePanel4.ShowHelp = False
        Me.CollapsablePanel4.Size = New System.Drawing.Size(900, 104)
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 260.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.F4806B1TitleTextBox, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.F4806B1DateTextBox, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.btnF4806B1Date, 2, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Title:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = False
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Date:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F4806B1TitleTextBox
        '
        Me.F4806B1TitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1Title", True))
        Me.F4806B1TitleTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1TitleTextBox.MaxLength = 50
        Me.F4806B1TitleTextBox.Name = "F4806B1TitleTextBox"
        Me.F4806B1TitleTextBox.TabIndex = 140
        '
        'F4806B1DateTextBox
        '
        Me.F4806B1DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblF4806B1BindingSource, "F4806B1Date", True))
        Me.F4806B1DateTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.F4806B1DateTextBox.MaxLength = 10
        Me.F4806B1DateTextBox.Name = "F4806B1DateTextBox"
        Me.F4806B1DateTextBox.TabIndex = 141
        '
        'btnF4806B1Date
        '
        Me.btnF4806B1Date.BackColor = System.Drawing.Color.SteelBlue
        Me.btnF4806B1Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnF4806B1Date.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnF4806B1Date.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnF4806B1Date.Name = "btnF4806B1Date"
        Me.btnF4806B1Date.Size = New System.Drawing.Size(22, 22)
        Me.btnF4806B1Date.TabStop = False
        '
        'DsClientData
        '
        Me.DsClientData.DataSetName = "dsClientData"
        Me.DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblF4806B1BindingSource
        '
        Me.TblF4806B1BindingSource.DataMember = "tblF4806B1"
        Me.TblF4806B1BindingSource.DataSource = Me.DsClientData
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
        'TblF4806B1_rptBindingSource
        '
        Me.TblF4806B1_rptBindingSource.DataMember = "tblRptF4806B1"
        Me.TblF4806B1_rptBindingSource.DataSource = Me.DsClientData
        '
        'TblF4806B1TableAdapter
        '
        Me.TblF4806B1TableAdapter.ClearBeforeFill = True
        '
        'TblBasicInfoTableAdapter
        '
        Me.TblBasicInfoTableAdapter.ClearBeforeFill = True
        '
        'TblF4806B1_rptTableAdapter
        '
        Me.TblF4806B1_rptTableAdapter.ClearBeforeFill = True
        '
        'CEGerror
        '
        Me.CEGerror.ContainerControl = Me
        '
        'frm4806B1_rev0907
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.CustomPanel3)
        Me.Name = "frm4806B1_rev0907"
        Me.Size = New System.Drawing.Size(920, 700)
        CType(Me.btnF4806B1Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAmendedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClientData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4806B1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMunicipalCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblF4806B1_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CEGerror, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxExt1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.CollapsablePanel4.ResumeLayout(False)
        Me.CollapsablePanel3.ResumeLayout(False)
        Me.CollapsablePanel2.ResumeLayout(False)
        Me.CollapsablePanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.CustomPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
