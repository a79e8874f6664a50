using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace GarmeVel
{
    [DesignerGenerated()]
    public partial class NavigationControl : UserControl
    {
        // UserControl overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var FormsGroup = new ListViewGroup("Quarters", HorizontalAlignment.Left);
            var BlankReturnsGroup = new ListViewGroup("Blank Returns", HorizontalAlignment.Left);
            var ListViewItem1 = new ListViewItem(new[] { "Instructions", "Rev. 11 19" }, -1);
            var ListViewItem2 = new ListViewItem(new[] { "F499-R3", "Rev. 11 19" }, -1);
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(NavigationControl));
            FormToolStrip = new ToolStrip();
            AddQuarterButton = new ToolStripButton();
            DeleteQuarterButton = new ToolStripButton();
            ToolStripSeparator1 = new ToolStripSeparator();
            ImportQuarterButton = new ToolStripButton();
            QuartersListView = new ListView();
            ColumnHeader1 = new ColumnHeader();
            ColumnHeader2 = new ColumnHeader();
            DsClientData = new dsClientData();
            TblFormsBindingSource = new BindingSource(components);
            TblFormsTableAdapter = new dsClientDataTableAdapters.tblFormsTableAdapter();
            BasicSearchPanel = new VALRENO.CustomPanel();
            Label1 = new Label();
            NavigateBarCaption1 = new VALRENO.NavigationBar.NavigateBarCaption();
            FormToolStrip.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)DsClientData).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TblFormsBindingSource).BeginInit();
            BasicSearchPanel.SuspendLayout();
            SuspendLayout();
            // 
            // FormToolStrip
            // 
            FormToolStrip.GripStyle = ToolStripGripStyle.Hidden;
            FormToolStrip.Items.AddRange(new ToolStripItem[] { AddQuarterButton, DeleteQuarterButton, ToolStripSeparator1, ImportQuarterButton });
            FormToolStrip.Location = new Point(0, 62);
            FormToolStrip.Name = "FormToolStrip";
            FormToolStrip.RenderMode = ToolStripRenderMode.System;
            FormToolStrip.Size = new Size(225, 25);
            FormToolStrip.Stretch = true;
            FormToolStrip.TabIndex = 8;
            FormToolStrip.Text = "ToolStrip1";
            // 
            // AddQuarterButton
            // 
            AddQuarterButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            AddQuarterButton.Image = (Image)resources.GetObject("AddQuarterButton.Image");
            AddQuarterButton.ImageTransparentColor = Color.Magenta;
            AddQuarterButton.Name = "AddQuarterButton";
            AddQuarterButton.Size = new Size(33, 22);
            AddQuarterButton.Text = "Add";
            AddQuarterButton.ToolTipText = "Add New Quarter";
            // 
            // DeleteQuarterButton
            // 
            DeleteQuarterButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            DeleteQuarterButton.Image = (Image)resources.GetObject("DeleteQuarterButton.Image");
            DeleteQuarterButton.ImageTransparentColor = Color.Magenta;
            DeleteQuarterButton.Name = "DeleteQuarterButton";
            DeleteQuarterButton.Size = new Size(44, 22);
            DeleteQuarterButton.Text = "Delete";
            DeleteQuarterButton.ToolTipText = "Delete Selected Form";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new Size(6, 25);
            // 
            // ImportQuarterButton
            // 
            ImportQuarterButton.DisplayStyle = ToolStripItemDisplayStyle.Text;
            ImportQuarterButton.Image = (Image)resources.GetObject("ImportQuarterButton.Image");
            ImportQuarterButton.ImageTransparentColor = Color.Magenta;
            ImportQuarterButton.Name = "ImportQuarterButton";
            ImportQuarterButton.Size = new Size(108, 22);
            ImportQuarterButton.Text = "Transfer from W-2";
            ImportQuarterButton.ToolTipText = "Import Period from Payroll";
            // 
            // QuartersListView
            // 
            QuartersListView.Columns.AddRange(new ColumnHeader[] { ColumnHeader1, ColumnHeader2 });
            QuartersListView.Dock = DockStyle.Fill;
            QuartersListView.FullRowSelect = true;
            FormsGroup.Header = "Quarters";
            FormsGroup.Name = "FormsGroup";
            BlankReturnsGroup.Header = "Blank Returns";
            BlankReturnsGroup.Name = "BlankReturnsGroup";
            QuartersListView.Groups.AddRange(new ListViewGroup[] { FormsGroup, BlankReturnsGroup });
            QuartersListView.HeaderStyle = ColumnHeaderStyle.None;
            ListViewItem1.Group = BlankReturnsGroup;
            ListViewItem2.Group = BlankReturnsGroup;
            QuartersListView.Items.AddRange(new ListViewItem[] { ListViewItem1, ListViewItem2 });
            QuartersListView.Location = new Point(0, 87);
            QuartersListView.MultiSelect = false;
            QuartersListView.Name = "QuartersListView";
            QuartersListView.ShowItemToolTips = true;
            QuartersListView.Size = new Size(225, 354);
            QuartersListView.TabIndex = 9;
            QuartersListView.UseCompatibleStateImageBehavior = false;
            QuartersListView.View = View.Details;
            // 
            // ColumnHeader1
            // 
            ColumnHeader1.Width = 130;
            // 
            // ColumnHeader2
            // 
            ColumnHeader2.Width = 150;
            // 
            // DsClientData
            // 
            DsClientData.DataSetName = "dsClientData";
            DsClientData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // TblFormsBindingSource
            // 
            TblFormsBindingSource.DataMember = "tblForms";
            TblFormsBindingSource.DataSource = DsClientData;
            // 
            // TblFormsTableAdapter
            // 
            TblFormsTableAdapter.ClearBeforeFill = true;
            // 
            // BasicSearchPanel
            // 
            BasicSearchPanel.AutoSizeMode = AutoSizeMode.GrowAndShrink;
            BasicSearchPanel.BackColor = Color.Empty;
            BasicSearchPanel.BackColor2 = Color.Empty;
            BasicSearchPanel.BackgroundImage = GarmeVel.My.Resources.Resources.searchfieldtile;
            BasicSearchPanel.Controls.Add(Label1);
            BasicSearchPanel.Dock = DockStyle.Top;
            BasicSearchPanel.GradientMode = VALRENO.LinearGradientMode.ForwardDiagonal;
            BasicSearchPanel.Location = new Point(0, 20);
            BasicSearchPanel.Name = "BasicSearchPanel";
            BasicSearchPanel.Size = new Size(225, 42);
            BasicSearchPanel.TabIndex = 6;
            // 
            // Label1
            // 
            Label1.Location = new Point(3, 3);
            Label1.Name = "Label1";
            Label1.Size = new Size(198, 39);
            Label1.TabIndex = 0;
            Label1.Text = "Reconciliation Statement of Income Tax Withheld";
            // 
            // NavigateBarCaption1
            // 
            NavigateBarCaption1.Caption = "FORM 499-R3";
            NavigateBarCaption1.CollapseMode = true;
            NavigateBarCaption1.Dock = DockStyle.Top;
            NavigateBarCaption1.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
            NavigateBarCaption1.Image = null;
            NavigateBarCaption1.Location = new Point(0, 0);
            NavigateBarCaption1.Name = "NavigateBarCaption1";
            NavigateBarCaption1.Size = new Size(225, 20);
            NavigateBarCaption1.TabIndex = 7;
            // 
            // NavigationControl
            // 
            AutoScaleDimensions = new SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            Controls.Add(QuartersListView);
            Controls.Add(FormToolStrip);
            Controls.Add(BasicSearchPanel);
            Controls.Add(NavigateBarCaption1);
            Name = "NavigationControl";
            Size = new Size(225, 441);
            FormToolStrip.ResumeLayout(false);
            FormToolStrip.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)DsClientData).EndInit();
            ((System.ComponentModel.ISupportInitialize)TblFormsBindingSource).EndInit();
            BasicSearchPanel.ResumeLayout(false);
            ResumeLayout(false);
            PerformLayout();
        }

        [AccessedThroughProperty("BasicSearchPanel")]
        private VALRENO.CustomPanel _BasicSearchPanel;

        internal virtual VALRENO.CustomPanel BasicSearchPanel
        {
            get
            {
                return _BasicSearchPanel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _BasicSearchPanel = value;
            }
        }

        [AccessedThroughProperty("NavigateBarCaption1")]
        private VALRENO.NavigationBar.NavigateBarCaption _NavigateBarCaption1;

        internal virtual VALRENO.NavigationBar.NavigateBarCaption NavigateBarCaption1
        {
            get
            {
                return _NavigateBarCaption1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _NavigateBarCaption1 = value;
            }
        }

        [AccessedThroughProperty("FormToolStrip")]
        private ToolStrip _FormToolStrip;

        internal virtual ToolStrip FormToolStrip
        {
            get
            {
                return _FormToolStrip;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _FormToolStrip = value;
            }
        }

        [AccessedThroughProperty("DeleteQuarterButton")]
        private ToolStripButton _DeleteQuarterButton;

        internal virtual ToolStripButton DeleteQuarterButton
        {
            get
            {
                return _DeleteQuarterButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = DeleteQuarterButton_Click;
                if (_DeleteQuarterButton != null)
                {
                    _DeleteQuarterButton.Click -= eventHandler;
                }

                _DeleteQuarterButton = value;
                if (_DeleteQuarterButton != null)
                {
                    _DeleteQuarterButton.Click += eventHandler;
                }
            }
        }

        [AccessedThroughProperty("ToolStripSeparator1")]
        private ToolStripSeparator _ToolStripSeparator1;

        internal virtual ToolStripSeparator ToolStripSeparator1
        {
            get
            {
                return _ToolStripSeparator1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ToolStripSeparator1 = value;
            }
        }

        [AccessedThroughProperty("ImportQuarterButton")]
        private ToolStripButton _ImportQuarterButton;

        internal virtual ToolStripButton ImportQuarterButton
        {
            get
            {
                return _ImportQuarterButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = ImportQuarterButton_Click;
                if (_ImportQuarterButton != null)
                {
                    _ImportQuarterButton.Click -= eventHandler;
                }

                _ImportQuarterButton = value;
                if (_ImportQuarterButton != null)
                {
                    _ImportQuarterButton.Click += eventHandler;
                }
            }
        }

        [AccessedThroughProperty("QuartersListView")]
        private ListView _QuartersListView;

        internal virtual ListView QuartersListView
        {
            get
            {
                return _QuartersListView;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = QuartersListView_DoubleClick;
                if (_QuartersListView != null)
                {
                    _QuartersListView.DoubleClick -= eventHandler;
                }

                _QuartersListView = value;
                if (_QuartersListView != null)
                {
                    _QuartersListView.DoubleClick += eventHandler;
                }
            }
        }

        [AccessedThroughProperty("ColumnHeader1")]
        private ColumnHeader _ColumnHeader1;

        internal virtual ColumnHeader ColumnHeader1
        {
            get
            {
                return _ColumnHeader1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ColumnHeader1 = value;
            }
        }

        [AccessedThroughProperty("ColumnHeader2")]
        private ColumnHeader _ColumnHeader2;

        internal virtual ColumnHeader ColumnHeader2
        {
            get
            {
                return _ColumnHeader2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ColumnHeader2 = value;
            }
        }

        [AccessedThroughProperty("DsClientData")]
        private dsClientData _DsClientData;

        internal virtual dsClientData DsClientData
        {
            get
            {
                return _DsClientData;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DsClientData = value;
            }
        }

        [AccessedThroughProperty("TblFormsBindingSource")]
        private BindingSource _TblFormsBindingSource;

        internal virtual BindingSource TblFormsBindingSource
        {
            get
            {
                return _TblFormsBindingSource;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TblFormsBindingSource = value;
            }
        }

        [AccessedThroughProperty("TblFormsTableAdapter")]
        private dsClientDataTableAdapters.tblFormsTableAdapter _TblFormsTableAdapter;

        internal virtual dsClientDataTableAdapters.tblFormsTableAdapter TblFormsTableAdapter
        {
            get
            {
                return _TblFormsTableAdapter;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TblFormsTableAdapter = value;
            }
        }

        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        internal virtual Label Label1
        {
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        [AccessedThroughProperty("AddQuarterButton")]
        private ToolStripButton _AddQuarterButton;

        internal virtual ToolStripButton AddQuarterButton
        {
            get
            {
                return _AddQuarterButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = AddQuarterButton_Click;
                if (_AddQuarterButton != null)
                {
                    _AddQuarterButton.Click -= eventHandler;
                }

                _AddQuarterButton = value;
                if (_AddQuarterButton != null)
                {
                    _AddQuarterButton.Click += eventHandler;
                }
            }
        }
    }
}
