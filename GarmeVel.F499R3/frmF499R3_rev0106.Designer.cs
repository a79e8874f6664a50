namespace GarmeVel
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class frmF499R3_rev0106 : System.Windows.Forms.UserControl
    {

        //UserControl overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is not null)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        //Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new global::System.ComponentModel.Container();
            var resources = new global::System.ComponentModel.ComponentResourceManager(typeof(frmF499R3_rev0106));
            Label1 = new global::System.Windows.Forms.Label();
            CustomPanel3 = new global::VALRENO.CustomPanel();
            HeaderTextLabel = new global::System.Windows.Forms.Label();
            Panel2 = new global::System.Windows.Forms.Panel();
            _btnCancel = new global::System.Windows.Forms.Button();
            _btnCancel.Click += new global::System.EventHandler(btnCancel_Click);
            _btnPrint = new global::System.Windows.Forms.Button();
            _btnPrint.Click += new global::System.EventHandler(btnPrint_Click);
            _btnSave = new global::System.Windows.Forms.Button();
            _btnSave.Click += new global::System.EventHandler(btnSave_Click);
            CollapsablePanel1 = new global::VALRENO.Forms.CollapsablePanel();
            TableLayoutPanel4 = new global::System.Windows.Forms.TableLayoutPanel();
            Label14 = new global::System.Windows.Forms.Label();
            F499R3NumberStatementsNumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            TblF499R3BindingSource = new global::System.Windows.Forms.BindingSource(components);
            DsClientData = new global::GarmeVel.dsClientData();
            _btnF499R3OperStartingDate = new global::System.Windows.Forms.PictureBox();
            _btnF499R3OperStartingDate.Click += new global::System.EventHandler(btnF499R3OperStartingDate_Click);
            F499R3AmendedCheckBox = new global::System.Windows.Forms.CheckBox();
            F499R3OperStartingDateTextBox = new global::System.Windows.Forms.TextBox();
            lblDateStart = new global::System.Windows.Forms.Label();
            TableLayoutPanel1 = new global::System.Windows.Forms.TableLayoutPanel();
            PhysicalAddress1TextBox = new global::System.Windows.Forms.TextBox();
            TblBasicInfoBindingSource = new global::System.Windows.Forms.BindingSource(components);
            PhysicalAddress2TextBox = new global::System.Windows.Forms.TextBox();
            PhysicalCityTextBox = new global::System.Windows.Forms.TextBox();
            PhysicalStateTextBox = new global::System.Windows.Forms.TextBox();
            PhysicalZipCodeMaskedTextBox = new global::System.Windows.Forms.MaskedTextBox();
            Panel1 = new global::System.Windows.Forms.Panel();
            CollapsablePanel3 = new global::VALRENO.Forms.CollapsablePanel();
            TableLayoutPanel3 = new global::System.Windows.Forms.TableLayoutPanel();
            F499R3DateTextBox = new global::System.Windows.Forms.TextBox();
            F499R3TitleTextBox = new global::System.Windows.Forms.TextBox();
            Label12 = new global::System.Windows.Forms.Label();
            Label13 = new global::System.Windows.Forms.Label();
            _btnF499R3Date = new global::System.Windows.Forms.PictureBox();
            _btnF499R3Date.Click += new global::System.EventHandler(btnF499R3Date_Click);
            CollapsablePanel2 = new global::VALRENO.Forms.CollapsablePanel();
            TableLayoutPanel2 = new global::System.Windows.Forms.TableLayoutPanel();
            Label4 = new global::System.Windows.Forms.Label();
            Label2 = new global::System.Windows.Forms.Label();
            Label3 = new global::System.Windows.Forms.Label();
            Label7 = new global::System.Windows.Forms.Label();
            Label8 = new global::System.Windows.Forms.Label();
            Label10 = new global::System.Windows.Forms.Label();
            Label5 = new global::System.Windows.Forms.Label();
            Label6 = new global::System.Windows.Forms.Label();
            Label9 = new global::System.Windows.Forms.Label();
            Label11 = new global::System.Windows.Forms.Label();
            global::System.Windows.Forms.Label F499R311Label = new global::System.Windows.Forms.Label();
            global::System.Windows.Forms.Label PhysicalAddress1Label = new global::System.Windows.Forms.Label();
            global::System.Windows.Forms.Label PhysicalAddress2Label = new global::System.Windows.Forms.Label();
            global::System.Windows.Forms.Label PhysicalStateLabel = new global::System.Windows.Forms.Label();
            global::System.Windows.Forms.Label PhysicalZipCodeLabel = new global::System.Windows.Forms.Label();
            _F499R311NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R310NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R309NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R308NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R307NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R306NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R305NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R304NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R303NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R302NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            _F499R301NumericTextBox = new global::VALRENO.Forms.NumericTextBox();
            TblF499R3TableAdapter = new global::GarmeVel.dsClientDataTableAdapters.tblF499R3TableAdapter();
            TblBasicInfoTableAdapter = new global::GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter();
            CEGerror = new global::System.Windows.Forms.ErrorProvider(components);
            ((System.ComponentModel.ISupportInitialize)TblF499R3BindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)DsClientData).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TblBasicInfoBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)_btnF499R3OperStartingDate).BeginInit();
            Panel1.SuspendLayout();
            CustomPanel3.SuspendLayout();
            Panel2.SuspendLayout();
            CollapsablePanel1.SuspendLayout();
            TableLayoutPanel4.SuspendLayout();
            TableLayoutPanel1.SuspendLayout();
            CollapsablePanel3.SuspendLayout();
            TableLayoutPanel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)_btnF499R3Date).BeginInit();
            CollapsablePanel2.SuspendLayout();
            TableLayoutPanel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)CEGerror).BeginInit();
            SuspendLayout();
            // 
            // F499R311Label
            // 
            resources.ApplyResources(F499R311Label, "F499R311Label");
            F499R311Label.Name = "F499R311Label";
            // 
            // PhysicalAddress1Label
            // 
            resources.ApplyResources(PhysicalAddress1Label, "PhysicalAddress1Label");
            PhysicalAddress1Label.Name = "PhysicalAddress1Label";
            // 
            // PhysicalAddress2Label
            // 
            resources.ApplyResources(PhysicalAddress2Label, "PhysicalAddress2Label");
            PhysicalAddress2Label.Name = "PhysicalAddress2Label";
            // 
            // PhysicalStateLabel
            // 
            resources.ApplyResources(PhysicalStateLabel, "PhysicalStateLabel");
            PhysicalStateLabel.Name = "PhysicalStateLabel";
            // 
            // PhysicalZipCodeLabel
            // 
            resources.ApplyResources(PhysicalZipCodeLabel, "PhysicalZipCodeLabel");
            PhysicalZipCodeLabel.Name = "PhysicalZipCodeLabel";
            // 
            // Label1
            // 
            resources.ApplyResources(Label1, "Label1");
            Label1.Name = "Label1";
            // 
            // CustomPanel3
            // 
            CustomPanel3.Controls.Add(HeaderTextLabel);
            resources.ApplyResources(CustomPanel3, "CustomPanel3");
            CustomPanel3.Name = "CustomPanel3";
            // 
            // HeaderTextLabel
            // 
            resources.ApplyResources(HeaderTextLabel, "HeaderTextLabel");
            HeaderTextLabel.Name = "HeaderTextLabel";
            // 
            // Panel2
            // 
            Panel2.Controls.Add(btnCancel);
            Panel2.Controls.Add(btnPrint);
            Panel2.Controls.Add(btnSave);
            resources.ApplyResources(Panel2, "Panel2");
            Panel2.Name = "Panel2";
            // 
            // btnCancel
            // 
            resources.ApplyResources(btnCancel, "btnCancel");
            btnCancel.Name = "btnCancel";
            btnCancel.UseVisualStyleBackColor = true;
            // 
            // btnPrint
            // 
            resources.ApplyResources(btnPrint, "btnPrint");
            btnPrint.Name = "btnPrint";
            btnPrint.UseVisualStyleBackColor = true;
            // 
            // btnSave
            // 
            resources.ApplyResources(btnSave, "btnSave");
            btnSave.Name = "btnSave";
            btnSave.UseVisualStyleBackColor = true;
            // 
            // CollapsablePanel1
            // 
            resources.ApplyResources(CollapsablePanel1, "CollapsablePanel1");
            CollapsablePanel1.AnimationRate = 20;
            CollapsablePanel1.BackColor = global::System.Drawing.Color.Transparent;
            CollapsablePanel1.Controls.Add(TableLayoutPanel4);
            CollapsablePanel1.HeaderIndent = 0;
            CollapsablePanel1.HeaderText = "Basic Information";
            CollapsablePanel1.HeadingBackColor = global::System.Drawing.SystemColors.Control;
            CollapsablePanel1.HeadingBackgroundImage = (global::System.Drawing.Image)null;
            CollapsablePanel1.HeadingBackgroundImageImageLayout = global::System.Windows.Forms.ImageLayout.Tile;
            CollapsablePanel1.HeadingFont = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, 0);
            CollapsablePanel1.HeadingForeColor = global::System.Drawing.SystemColors.ControlText;
            CollapsablePanel1.HeadingTextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            CollapsablePanel1.IsCollapsed = false;
            CollapsablePanel1.Name = "CollapsablePanel1";
            CollapsablePanel1.ShowEffect = false;
            CollapsablePanel1.ShowHelp = true;
            // 
            // TableLayoutPanel4
            // 
            resources.ApplyResources(TableLayoutPanel4, "TableLayoutPanel4");
            TableLayoutPanel4.Controls.Add(Label14, 0, 3);
            TableLayoutPanel4.Controls.Add(F499R3NumberStatementsNumericTextBox, 1, 3);
            TableLayoutPanel4.Controls.Add(_btnF499R3OperStartingDate, 2, 2);
            TableLayoutPanel4.Controls.Add(F499R3AmendedCheckBox, 3, 0);
            TableLayoutPanel4.Controls.Add(F499R3OperStartingDateTextBox, 1, 2);
            TableLayoutPanel4.Controls.Add(lblDateStart, 0, 2);
            TableLayoutPanel4.Controls.Add(TableLayoutPanel1, 0, 1);
            TableLayoutPanel4.MaximumSize = new global::System.Drawing.Size(650, 0);
            TableLayoutPanel4.Name = "TableLayoutPanel4";
            // 
            // Label14
            // 
            resources.ApplyResources(Label14, "Label14");
            Label14.Name = "Label14";
            // 
            // F499R3NumberStatementsNumericTextBox
            // 
            F499R3NumberStatementsNumericTextBox.AllowNegatives = true;
            resources.ApplyResources(F499R3NumberStatementsNumericTextBox, "F499R3NumberStatementsNumericTextBox");
            F499R3NumberStatementsNumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R3NumberStatements", true));
            F499R3NumberStatementsNumericTextBox.DecimalPlaces = 0;
            F499R3NumberStatementsNumericTextBox.DisplayAllDecimals = false;
            F499R3NumberStatementsNumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            F499R3NumberStatementsNumericTextBox.Name = "F499R3NumberStatementsNumericTextBox";
            F499R3NumberStatementsNumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            F499R3NumberStatementsNumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            F499R3NumberStatementsNumericTextBox.ShowNegativeColor = true;
            F499R3NumberStatementsNumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 0 });
            // 
            // TblF499R3BindingSource
            // 
            TblF499R3BindingSource.DataMember = "tblF499R3";
            TblF499R3BindingSource.DataSource = DsClientData;
            // 
            // DsClientData
            // 
            DsClientData.DataSetName = "dsClientData";
            DsClientData.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // btnF499R3OperStartingDate
            // 
            resources.ApplyResources(_btnF499R3OperStartingDate, "btnF499R3OperStartingDate");
            _btnF499R3OperStartingDate.Cursor = global::System.Windows.Forms.Cursors.Hand;
            _btnF499R3OperStartingDate.Image = global::GarmeVel.My.Resources.Resources.ac0047_24;
            _btnF499R3OperStartingDate.Name = "btnF499R3OperStartingDate";
            _btnF499R3OperStartingDate.TabStop = false;
            // 
            // F499R3AmendedCheckBox
            // 
            resources.ApplyResources(F499R3AmendedCheckBox, "F499R3AmendedCheckBox");
            F499R3AmendedCheckBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Checked", TblF499R3BindingSource, "F499R3Amended", true));
            F499R3AmendedCheckBox.Name = "F499R3AmendedCheckBox";
            // 
            // F499R3OperStartingDateTextBox
            // 
            resources.ApplyResources(F499R3OperStartingDateTextBox, "F499R3OperStartingDateTextBox");
            F499R3OperStartingDateTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R3OperStartingDate", true));
            F499R3OperStartingDateTextBox.Name = "F499R3OperStartingDateTextBox";
            // 
            // lblDateStart
            // 
            resources.ApplyResources(lblDateStart, "lblDateStart");
            lblDateStart.Name = "lblDateStart";
            // 
            // TableLayoutPanel1
            // 
            resources.ApplyResources(TableLayoutPanel1, "TableLayoutPanel1");
            TableLayoutPanel4.SetColumnSpan(TableLayoutPanel1, 4);
            TableLayoutPanel1.Controls.Add(PhysicalAddress1Label, 0, 0);
            TableLayoutPanel1.Controls.Add(PhysicalAddress2Label, 0, 3);
            TableLayoutPanel1.Controls.Add(PhysicalAddress1TextBox, 0, 1);
            TableLayoutPanel1.Controls.Add(PhysicalAddress2TextBox, 0, 2);
            TableLayoutPanel1.Controls.Add(PhysicalCityTextBox, 0, 4);
            TableLayoutPanel1.Controls.Add(PhysicalStateLabel, 1, 3);
            TableLayoutPanel1.Controls.Add(PhysicalStateTextBox, 1, 4);
            TableLayoutPanel1.Controls.Add(PhysicalZipCodeLabel, 2, 3);
            TableLayoutPanel1.Controls.Add(PhysicalZipCodeMaskedTextBox, 2, 4);
            TableLayoutPanel1.Name = "TableLayoutPanel1";
            // 
            // PhysicalAddress1TextBox
            // 
            PhysicalAddress1TextBox.CharacterCasing = global::System.Windows.Forms.CharacterCasing.Upper;
            TableLayoutPanel1.SetColumnSpan(PhysicalAddress1TextBox, 3);
            PhysicalAddress1TextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblBasicInfoBindingSource, "PhysicalAddress1", true));
            resources.ApplyResources(PhysicalAddress1TextBox, "PhysicalAddress1TextBox");
            PhysicalAddress1TextBox.Name = "PhysicalAddress1TextBox";
            // 
            // TblBasicInfoBindingSource
            // 
            TblBasicInfoBindingSource.DataMember = "tblBasicInfo";
            TblBasicInfoBindingSource.DataSource = DsClientData;
            // 
            // PhysicalAddress2TextBox
            // 
            PhysicalAddress2TextBox.CharacterCasing = global::System.Windows.Forms.CharacterCasing.Upper;
            TableLayoutPanel1.SetColumnSpan(PhysicalAddress2TextBox, 3);
            PhysicalAddress2TextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblBasicInfoBindingSource, "PhysicalAddress2", true));
            resources.ApplyResources(PhysicalAddress2TextBox, "PhysicalAddress2TextBox");
            PhysicalAddress2TextBox.Name = "PhysicalAddress2TextBox";
            // 
            // PhysicalCityTextBox
            // 
            PhysicalCityTextBox.CharacterCasing = global::System.Windows.Forms.CharacterCasing.Upper;
            PhysicalCityTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblBasicInfoBindingSource, "PhysicalCity", true));
            resources.ApplyResources(PhysicalCityTextBox, "PhysicalCityTextBox");
            PhysicalCityTextBox.Name = "PhysicalCityTextBox";
            // 
            // PhysicalStateTextBox
            // 
            PhysicalStateTextBox.CharacterCasing = global::System.Windows.Forms.CharacterCasing.Upper;
            PhysicalStateTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblBasicInfoBindingSource, "PhysicalState", true));
            resources.ApplyResources(PhysicalStateTextBox, "PhysicalStateTextBox");
            PhysicalStateTextBox.Name = "PhysicalStateTextBox";
            // 
            // PhysicalZipCodeMaskedTextBox
            // 
            PhysicalZipCodeMaskedTextBox.CutCopyMaskFormat = global::System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals;
            PhysicalZipCodeMaskedTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblBasicInfoBindingSource, "PhysicalZipCode", true));
            resources.ApplyResources(PhysicalZipCodeMaskedTextBox, "PhysicalZipCodeMaskedTextBox");
            PhysicalZipCodeMaskedTextBox.Name = "PhysicalZipCodeMaskedTextBox";
            PhysicalZipCodeMaskedTextBox.TextMaskFormat = global::System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals;
            // 
            // Panel1
            // 
            resources.ApplyResources(Panel1, "Panel1");
            Panel1.Controls.Add(CollapsablePanel3);
            Panel1.Controls.Add(CollapsablePanel2);
            Panel1.Controls.Add(Panel2);
            Panel1.Controls.Add(CollapsablePanel1);
            Panel1.Controls.Add(CustomPanel3);
            Panel1.Name = "Panel1";
            // 
            // CollapsablePanel3
            // 
            resources.ApplyResources(CollapsablePanel3, "CollapsablePanel3");
            CollapsablePanel3.AnimationRate = 20;
            CollapsablePanel3.BackColor = global::System.Drawing.Color.Transparent;
            CollapsablePanel3.Controls.Add(TableLayoutPanel3);
            CollapsablePanel3.HeaderIndent = 0;
            CollapsablePanel3.HeaderText = "Employer\'s Signature";
            CollapsablePanel3.HeadingBackColor = global::System.Drawing.SystemColors.Control;
            CollapsablePanel3.HeadingBackgroundImage = (global::System.Drawing.Image)null;
            CollapsablePanel3.HeadingBackgroundImageImageLayout = global::System.Windows.Forms.ImageLayout.Tile;
            CollapsablePanel3.HeadingFont = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, 0);
            CollapsablePanel3.HeadingForeColor = global::System.Drawing.SystemColors.ControlText;
            CollapsablePanel3.HeadingTextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            CollapsablePanel3.IsCollapsed = false;
            CollapsablePanel3.Name = "CollapsablePanel3";
            CollapsablePanel3.ShowEffect = false;
            CollapsablePanel3.ShowHelp = true;
            // 
            // TableLayoutPanel3
            // 
            resources.ApplyResources(TableLayoutPanel3, "TableLayoutPanel3");
            TableLayoutPanel3.Controls.Add(F499R3DateTextBox, 1, 0);
            TableLayoutPanel3.Controls.Add(F499R3TitleTextBox, 1, 1);
            TableLayoutPanel3.Controls.Add(Label12, 0, 1);
            TableLayoutPanel3.Controls.Add(Label13, 0, 0);
            TableLayoutPanel3.Controls.Add(_btnF499R3Date, 2, 0);
            TableLayoutPanel3.MaximumSize = new global::System.Drawing.Size(650, 0);
            TableLayoutPanel3.Name = "TableLayoutPanel3";
            // 
            // F499R3DateTextBox
            // 
            resources.ApplyResources(F499R3DateTextBox, "F499R3DateTextBox");
            F499R3DateTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R3Date", true));
            F499R3DateTextBox.Name = "F499R3DateTextBox";
            // 
            // F499R3TitleTextBox
            // 
            resources.ApplyResources(F499R3TitleTextBox, "F499R3TitleTextBox");
            F499R3TitleTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R3Title", true));
            F499R3TitleTextBox.Name = "F499R3TitleTextBox";
            // 
            // Label12
            // 
            resources.ApplyResources(Label12, "Label12");
            Label12.Name = "Label12";
            // 
            // Label13
            // 
            resources.ApplyResources(Label13, "Label13");
            Label13.Name = "Label13";
            // 
            // btnF499R3Date
            // 
            resources.ApplyResources(_btnF499R3Date, "btnF499R3Date");
            _btnF499R3Date.Cursor = global::System.Windows.Forms.Cursors.Hand;
            _btnF499R3Date.Image = global::GarmeVel.My.Resources.Resources.ac0047_24;
            _btnF499R3Date.Name = "btnF499R3Date";
            _btnF499R3Date.TabStop = false;
            // 
            // CollapsablePanel2
            // 
            resources.ApplyResources(CollapsablePanel2, "CollapsablePanel2");
            CollapsablePanel2.AnimationRate = 20;
            CollapsablePanel2.BackColor = global::System.Drawing.Color.Transparent;
            CollapsablePanel2.Controls.Add(TableLayoutPanel2);
            CollapsablePanel2.HeaderIndent = 0;
            CollapsablePanel2.HeaderText = "Reconciliation Statement of Income Tax Withheld";
            CollapsablePanel2.HeadingBackColor = global::System.Drawing.SystemColors.Control;
            CollapsablePanel2.HeadingBackgroundImage = (global::System.Drawing.Image)null;
            CollapsablePanel2.HeadingBackgroundImageImageLayout = global::System.Windows.Forms.ImageLayout.Tile;
            CollapsablePanel2.HeadingFont = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, 0);
            CollapsablePanel2.HeadingForeColor = global::System.Drawing.SystemColors.ControlText;
            CollapsablePanel2.HeadingTextAlign = global::System.Drawing.ContentAlignment.MiddleLeft;
            CollapsablePanel2.IsCollapsed = false;
            CollapsablePanel2.Name = "CollapsablePanel2";
            CollapsablePanel2.ShowEffect = false;
            CollapsablePanel2.ShowHelp = true;
            // 
            // TableLayoutPanel2
            // 
            resources.ApplyResources(TableLayoutPanel2, "TableLayoutPanel2");
            TableLayoutPanel2.Controls.Add(F499R311Label, 0, 10);
            TableLayoutPanel2.Controls.Add(_F499R311NumericTextBox, 1, 10);
            TableLayoutPanel2.Controls.Add(_F499R310NumericTextBox, 1, 9);
            TableLayoutPanel2.Controls.Add(_F499R309NumericTextBox, 1, 8);
            TableLayoutPanel2.Controls.Add(_F499R308NumericTextBox, 1, 7);
            TableLayoutPanel2.Controls.Add(_F499R307NumericTextBox, 1, 6);
            TableLayoutPanel2.Controls.Add(_F499R306NumericTextBox, 1, 5);
            TableLayoutPanel2.Controls.Add(_F499R305NumericTextBox, 1, 4);
            TableLayoutPanel2.Controls.Add(_F499R304NumericTextBox, 1, 3);
            TableLayoutPanel2.Controls.Add(_F499R303NumericTextBox, 1, 2);
            TableLayoutPanel2.Controls.Add(_F499R302NumericTextBox, 1, 1);
            TableLayoutPanel2.Controls.Add(_F499R301NumericTextBox, 1, 0);
            TableLayoutPanel2.Controls.Add(Label4, 0, 9);
            TableLayoutPanel2.Controls.Add(_Label2, 0, 0);
            TableLayoutPanel2.Controls.Add(_Label3, 0, 1);
            TableLayoutPanel2.Controls.Add(_Label7, 0, 2);
            TableLayoutPanel2.Controls.Add(_Label8, 0, 3);
            TableLayoutPanel2.Controls.Add(_Label10, 0, 4);
            TableLayoutPanel2.Controls.Add(_Label5, 0, 5);
            TableLayoutPanel2.Controls.Add(_Label6, 0, 6);
            TableLayoutPanel2.Controls.Add(_Label9, 0, 7);
            TableLayoutPanel2.Controls.Add(Label11, 0, 8);
            TableLayoutPanel2.MaximumSize = new global::System.Drawing.Size(650, 0);
            TableLayoutPanel2.Name = "TableLayoutPanel2";
            // 
            // Label4
            // 
            resources.ApplyResources(Label4, "Label4");
            Label4.Name = "Label4";
            // 
            // Label2
            // 
            resources.ApplyResources(_Label2, "Label2");
            _Label2.Name = "Label2";
            // 
            // Label3
            // 
            resources.ApplyResources(_Label3, "Label3");
            _Label3.Name = "Label3";
            // 
            // Label7
            // 
            resources.ApplyResources(_Label7, "Label7");
            _Label7.Name = "Label7";
            // 
            // Label8
            // 
            resources.ApplyResources(_Label8, "Label8");
            _Label8.Name = "Label8";
            // 
            // Label10
            // 
            resources.ApplyResources(_Label10, "Label10");
            _Label10.Name = "Label10";
            // 
            // Label5
            // 
            resources.ApplyResources(_Label5, "Label5");
            _Label5.Name = "Label5";
            // 
            // Label6
            // 
            resources.ApplyResources(_Label6, "Label6");
            _Label6.Name = "Label6";
            // 
            // Label9
            // 
            resources.ApplyResources(_Label9, "Label9");
            _Label9.Name = "Label9";
            // 
            // Label11
            // 
            resources.ApplyResources(Label11, "Label11");
            Label11.Name = "Label11";
            // 
            // F499R311NumericTextBox
            // 
            _F499R311NumericTextBox.AllowNegatives = false;
            _F499R311NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R311", true));
            _F499R311NumericTextBox.DecimalPlaces = 2;
            _F499R311NumericTextBox.DisplayAllDecimals = true;
            _F499R311NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            resources.ApplyResources(_F499R311NumericTextBox, "F499R311NumericTextBox");
            _F499R311NumericTextBox.Name = "F499R311NumericTextBox";
            _F499R311NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R311NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R311NumericTextBox.ShowNegativeColor = true;
            _F499R311NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R310NumericTextBox
            // 
            _F499R310NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R310NumericTextBox, "F499R310NumericTextBox");
            _F499R310NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R310", true));
            _F499R310NumericTextBox.DecimalPlaces = 2;
            _F499R310NumericTextBox.DisplayAllDecimals = true;
            _F499R310NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R310NumericTextBox.Name = "F499R310NumericTextBox";
            _F499R310NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R310NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R310NumericTextBox.ShowNegativeColor = true;
            _F499R310NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R309NumericTextBox
            // 
            _F499R309NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R309NumericTextBox, "F499R309NumericTextBox");
            _F499R309NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R309", true));
            _F499R309NumericTextBox.DecimalPlaces = 2;
            _F499R309NumericTextBox.DisplayAllDecimals = true;
            _F499R309NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R309NumericTextBox.Name = "F499R309NumericTextBox";
            _F499R309NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R309NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R309NumericTextBox.ShowNegativeColor = true;
            _F499R309NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R308NumericTextBox
            // 
            _F499R308NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R308NumericTextBox, "F499R308NumericTextBox");
            _F499R308NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R308", true));
            _F499R308NumericTextBox.DecimalPlaces = 2;
            _F499R308NumericTextBox.DisplayAllDecimals = true;
            _F499R308NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R308NumericTextBox.Name = "F499R308NumericTextBox";
            _F499R308NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R308NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R308NumericTextBox.ShowNegativeColor = true;
            _F499R308NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R307NumericTextBox
            // 
            _F499R307NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R307NumericTextBox, "F499R307NumericTextBox");
            _F499R307NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R307", true));
            _F499R307NumericTextBox.DecimalPlaces = 2;
            _F499R307NumericTextBox.DisplayAllDecimals = true;
            _F499R307NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R307NumericTextBox.Name = "F499R307NumericTextBox";
            _F499R307NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R307NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R307NumericTextBox.ShowNegativeColor = true;
            _F499R307NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R306NumericTextBox
            // 
            _F499R306NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R306NumericTextBox, "F499R306NumericTextBox");
            _F499R306NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R306", true));
            _F499R306NumericTextBox.DecimalPlaces = 2;
            _F499R306NumericTextBox.DisplayAllDecimals = true;
            _F499R306NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R306NumericTextBox.Name = "F499R306NumericTextBox";
            _F499R306NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R306NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R306NumericTextBox.ShowNegativeColor = true;
            _F499R306NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R305NumericTextBox
            // 
            _F499R305NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R305NumericTextBox, "F499R305NumericTextBox");
            _F499R305NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R305", true));
            _F499R305NumericTextBox.DecimalPlaces = 2;
            _F499R305NumericTextBox.DisplayAllDecimals = true;
            _F499R305NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R305NumericTextBox.Name = "F499R305NumericTextBox";
            _F499R305NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R305NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R305NumericTextBox.ShowNegativeColor = true;
            _F499R305NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R304NumericTextBox
            // 
            _F499R304NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R304NumericTextBox, "F499R304NumericTextBox");
            _F499R304NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R304", true));
            _F499R304NumericTextBox.DecimalPlaces = 2;
            _F499R304NumericTextBox.DisplayAllDecimals = true;
            _F499R304NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R304NumericTextBox.Name = "F499R304NumericTextBox";
            _F499R304NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R304NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R304NumericTextBox.ShowNegativeColor = true;
            _F499R304NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R303NumericTextBox
            // 
            _F499R303NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R303NumericTextBox, "F499R303NumericTextBox");
            _F499R303NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R303", true));
            _F499R303NumericTextBox.DecimalPlaces = 2;
            _F499R303NumericTextBox.DisplayAllDecimals = true;
            _F499R303NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R303NumericTextBox.Name = "F499R303NumericTextBox";
            _F499R303NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R303NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R303NumericTextBox.ShowNegativeColor = true;
            _F499R303NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R302NumericTextBox
            // 
            _F499R302NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R302NumericTextBox, "F499R302NumericTextBox");
            _F499R302NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R302", true));
            _F499R302NumericTextBox.DecimalPlaces = 2;
            _F499R302NumericTextBox.DisplayAllDecimals = true;
            _F499R302NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R302NumericTextBox.Name = "F499R302NumericTextBox";
            _F499R302NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R302NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R302NumericTextBox.ShowNegativeColor = true;
            _F499R302NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // F499R301NumericTextBox
            // 
            _F499R301NumericTextBox.AllowNegatives = true;
            resources.ApplyResources(_F499R301NumericTextBox, "F499R301NumericTextBox");
            _F499R301NumericTextBox.DataBindings.Add(new global::System.Windows.Forms.Binding("Text", TblF499R3BindingSource, "F499R301", true));
            _F499R301NumericTextBox.DecimalPlaces = 2;
            _F499R301NumericTextBox.DisplayAllDecimals = true;
            _F499R301NumericTextBox.ForeColor = global::System.Drawing.SystemColors.WindowText;
            _F499R301NumericTextBox.Name = "F499R301NumericTextBox";
            _F499R301NumericTextBox.NegativeColor = global::System.Drawing.Color.Red;
            _F499R301NumericTextBox.NegativeSign = global::VALRENO.Forms.NumericTextBox.NegativeSignType.Minus;
            _F499R301NumericTextBox.ShowNegativeColor = true;
            _F499R301NumericTextBox.Value = new decimal(new int[] { 0, 0, 0, 131072 });
            // 
            // TblF499R3TableAdapter
            // 
            TblF499R3TableAdapter.ClearBeforeFill = true;
            // 
            // TblBasicInfoTableAdapter
            // 
            TblBasicInfoTableAdapter.ClearBeforeFill = true;
            // 
            // CEGerror
            // 
            CEGerror.BlinkStyle = global::System.Windows.Forms.ErrorBlinkStyle.NeverBlink;
            CEGerror.ContainerControl = this;
            // 
            // frmF499R3_rev0106
            // 
            resources.ApplyResources(this, "$this");
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            Controls.Add(Panel1);
            Name = "frmF499R3_rev0106";
            ((System.ComponentModel.ISupportInitialize)TblF499R3BindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)DsClientData).EndInit();
            ((System.ComponentModel.ISupportInitialize)TblBasicInfoBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)_btnF499R3OperStartingDate).EndInit();
            Panel1.ResumeLayout(false);
            CustomPanel3.ResumeLayout(false);
            CustomPanel3.PerformLayout();
            Panel2.ResumeLayout(false);
            CollapsablePanel1.ResumeLayout(false);
            CollapsablePanel1.PerformLayout();
            TableLayoutPanel4.ResumeLayout(false);
            TableLayoutPanel4.PerformLayout();
            TableLayoutPanel1.ResumeLayout(false);
            TableLayoutPanel1.PerformLayout();
            CollapsablePanel3.ResumeLayout(false);
            CollapsablePanel3.PerformLayout();
            TableLayoutPanel3.ResumeLayout(false);
            TableLayoutPanel3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)_btnF499R3Date).EndInit();
            CollapsablePanel2.ResumeLayout(false);
            CollapsablePanel2.PerformLayout();
            TableLayoutPanel2.ResumeLayout(false);
            TableLayoutPanel2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)CEGerror).EndInit();
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual global::System.Windows.Forms.Label Label1 { get; set; }

        internal virtual global::VALRENO.CustomPanel CustomPanel3 { get; set; }

        internal virtual global::System.Windows.Forms.Label HeaderTextLabel { get; set; }

        internal virtual global::System.Windows.Forms.Panel Panel2 { get; set; }

        private global::System.Windows.Forms.Button _btnCancel;

        internal virtual global::System.Windows.Forms.Button btnCancel
        {
            get
            {
                return _btnCancel;
            }

            set
            {
                if (_btnCancel != null)
                {
                    _btnCancel.Click -= btnCancel_Click;
                }

                _btnCancel = value;
                if (_btnCancel != null)
                {
                    _btnCancel.Click += btnCancel_Click;
                }
            }
        }

        private global::System.Windows.Forms.Button _btnPrint;

        internal virtual global::System.Windows.Forms.Button btnPrint
        {
            get
            {
                return _btnPrint;
            }

            set
            {
                if (_btnPrint != null)
                {
                    _btnPrint.Click -= btnPrint_Click;
                }

                _btnPrint = value;
                if (_btnPrint != null)
                {
                    _btnPrint.Click += btnPrint_Click;
                }
            }
        }

        private global::System.Windows.Forms.Button _btnSave;

        internal virtual global::System.Windows.Forms.Button btnSave
        {
            get
            {
                return _btnSave;
            }

            set
            {
                if (_btnSave != null)
                {
                    _btnSave.Click -= btnSave_Click;
                }

                _btnSave = value;
                if (_btnSave != null)
                {
                    _btnSave.Click += btnSave_Click;
                }
            }
        }

        internal virtual global::VALRENO.Forms.CollapsablePanel CollapsablePanel1 { get; set; }

        internal virtual global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel4 { get; set; }

    internal virtual global::System.Windows.Forms.BindingSource TblF499R3BindingSource { get; set; }

        internal virtual global::GarmeVel.dsClientData DsClientData { get; set; }

        internal virtual global::System.Windows.Forms.Label Label14 { get; set; }

        internal virtual global::System.Windows.Forms.Label lblDateStart { get; set; }

        private global::System.Windows.Forms.PictureBox _btnF499R3OperStartingDate;

        internal virtual global::System.Windows.Forms.PictureBox btnF499R3OperStartingDate
        {
            get
            {
                return _btnF499R3OperStartingDate;
            }

            set
            {
                if (_btnF499R3OperStartingDate != null)
                {
                    _btnF499R3OperStartingDate.Click -= btnF499R3OperStartingDate_Click;
                }

                _btnF499R3OperStartingDate = value;
                if (_btnF499R3OperStartingDate != null)
                {
                    _btnF499R3OperStartingDate.Click += btnF499R3OperStartingDate_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.Panel Panel1 { get; set; }

        internal virtual global::VALRENO.Forms.CollapsablePanel CollapsablePanel3 { get; set; }

        internal virtual global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel3 { get; set; }

        internal virtual global::System.Windows.Forms.TextBox F499R3TitleTextBox { get; set; }

        internal virtual global::System.Windows.Forms.Label Label12 { get; set; }

        internal virtual global::System.Windows.Forms.Label Label13 { get; set; }

        private global::System.Windows.Forms.PictureBox _btnF499R3Date;

        internal virtual global::System.Windows.Forms.PictureBox btnF499R3Date
        {
            get
            {
                return _btnF499R3Date;
            }

            set
            {
                if (_btnF499R3Date != null)
                {
                    _btnF499R3Date.Click -= btnF499R3Date_Click;
                }

                _btnF499R3Date = value;
                if (_btnF499R3Date != null)
                {
                    _btnF499R3Date.Click += btnF499R3Date_Click;
                }
            }
        }

    internal virtual global::VALRENO.Forms.CollapsablePanel CollapsablePanel2 { get; set; }

        internal virtual global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel2 { get; set; }

        private global::VALRENO.Forms.NumericTextBox _F499R310NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R310NumericTextBox
        {
            get
            {
                return _F499R310NumericTextBox;
            }

            set
            {
                _F499R310NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R309NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R309NumericTextBox
        {
            get
            {
                return _F499R309NumericTextBox;
            }

            set
            {
                _F499R309NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R308NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R308NumericTextBox
        {
            get
            {
                return _F499R308NumericTextBox;
            }

            set
            {
                _F499R308NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R307NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R307NumericTextBox
        {
            get
            {
                return _F499R307NumericTextBox;
            }

            set
            {
                _F499R307NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R306NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R306NumericTextBox
        {
            get
            {
                return _F499R306NumericTextBox;
            }

            set
            {
                _F499R306NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R305NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R305NumericTextBox
        {
            get
            {
                return _F499R305NumericTextBox;
            }

            set
            {
                _F499R305NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R304NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R304NumericTextBox
        {
            get
            {
                return _F499R304NumericTextBox;
            }

            set
            {
                _F499R304NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R303NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R303NumericTextBox
        {
            get
            {
                return _F499R303NumericTextBox;
            }

            set
            {
                _F499R303NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R302NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R302NumericTextBox
        {
            get
            {
                return _F499R302NumericTextBox;
            }

            set
            {
                _F499R302NumericTextBox = value;
            }
        }

        private global::VALRENO.Forms.NumericTextBox _F499R301NumericTextBox;

        internal virtual global::VALRENO.Forms.NumericTextBox F499R301NumericTextBox
        {
            get
            {
                return _F499R301NumericTextBox;
            }

            set
            {
                _F499R301NumericTextBox = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label4 { get; set; }


        private global::System.Windows.Forms.Label _Label2;

        internal virtual global::System.Windows.Forms.Label Label2
        {
            get
            {
                return _Label2;
            }

            set
            {
                _Label2 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label3;

        internal virtual global::System.Windows.Forms.Label Label3
        {
            get
            {
                return _Label3;
            }

            set
            {
                _Label3 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label7;

        internal virtual global::System.Windows.Forms.Label Label7
        {
            get
            {
                return _Label7;
            }

            set
            {
                _Label7 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label8;

        internal virtual global::System.Windows.Forms.Label Label8
        {
            get
            {
                return _Label8;
            }

            set
            {
                _Label8 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label10;

        internal virtual global::System.Windows.Forms.Label Label10
        {
            get
            {
                return _Label10;
            }

            set
            {
                _Label10 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label5;

        internal virtual global::System.Windows.Forms.Label Label5
        {
            get
            {
                return _Label5;
            }

            set
            {
                _Label5 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label6;

        internal virtual global::System.Windows.Forms.Label Label6
        {
            get
            {
                return _Label6;
            }

            set
            {
                _Label6 = value;
            }
        }

        private global::System.Windows.Forms.Label _Label9;

        internal virtual global::System.Windows.Forms.Label Label9
        {
            get
            {
                return _Label9;
            }

            set
            {
                _Label9 = value;
            }
        }

        internal virtual global::System.Windows.Forms.Label Label11 { get; set; }

        internal virtual global::GarmeVel.dsClientDataTableAdapters.tblF499R3TableAdapter TblF499R3TableAdapter { get; set; }

        internal virtual global::System.Windows.Forms.TextBox F499R3OperStartingDateTextBox { get; set; }

        internal virtual global::VALRENO.Forms.NumericTextBox F499R3NumberStatementsNumericTextBox { get; set; }

        internal virtual global::System.Windows.Forms.TextBox F499R3DateTextBox { get; set; }

        internal virtual global::System.Windows.Forms.CheckBox F499R3AmendedCheckBox { get; set; }

        private global::VALRENO.Forms.NumericTextBox _F499R311NumericTextBox;

    internal virtual global::VALRENO.Forms.NumericTextBox F499R311NumericTextBox
    {
        get
        {
            return _F499R311NumericTextBox;
        }

        set
        {
            _F499R311NumericTextBox = value;
        }
    }

        internal virtual global::System.Windows.Forms.TableLayoutPanel TableLayoutPanel1 { get; set; }

        internal virtual global::System.Windows.Forms.BindingSource TblBasicInfoBindingSource { get; set; }
        internal virtual global::GarmeVel.dsClientDataTableAdapters.tblBasicInfoTableAdapter TblBasicInfoTableAdapter { get; set; }
        internal virtual global::System.Windows.Forms.TextBox PhysicalAddress2TextBox { get; set; }

        internal virtual global::System.Windows.Forms.TextBox PhysicalAddress1TextBox { get; set; }

        internal virtual global::System.Windows.Forms.TextBox PhysicalCityTextBox { get; set; }

        internal virtual global::System.Windows.Forms.TextBox PhysicalStateTextBox { get; set; }

        internal virtual global::System.Windows.Forms.MaskedTextBox PhysicalZipCodeMaskedTextBox { get; set; }

        internal virtual global::System.Windows.Forms.ErrorProvider CEGerror { get; set; }
    }
}
