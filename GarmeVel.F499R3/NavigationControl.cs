/*
 * Shows the F499-R3 form of one entity for the current tax year in a list view, next to two fixed
 * "Blank Returns" items that open PDF templates in preview. The constructor takes the connection
 * and entity id from the tax return of the active host type and subscribes to that host's
 * entity-changed event, and each event calls LoadData again. LoadData rebuilds the FormsGroup
 * items from tblForms. Under the IEL host it also hides the control and fills the return
 * automatically. The Add, Delete and Transfer buttons and a double-click create, delete or refill
 * the stored form, then close any open forms and open frmF499R3_rev0106.
 */
using System;
using System.Data.OleDb;
using System.Drawing;
using System.Windows.Forms;
using VALRENO.Utilities.PDFClass;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace GarmeVel
{
    public partial class NavigationControl : UserControl
    {
        #region " Variables declaration "
        /// <summary>
        /// Kept as the uncast object so it can be handed to modUtilities, modTransferToReturn and
        /// the form for every host type.
        /// </summary>
        private object TaxReturn;
        /// <summary>
        /// Connection and EntityID are copied once here and used by every fill, insert and delete
        /// in this control.
        /// </summary>
        private OleDbConnection Connection;
        private int EntityID;
        #endregion

        #region " Constructors "
        /// <summary>
        /// The host type decides which return type theTaxReturn is cast to; if the object is of
        /// another type, the cast throws before LoadData runs.
        /// </summary>
        public NavigationControl(object theTaxReturn) : base()
        {
            InitializeComponent();
            TaxReturn = theTaxReturn;
            if (modUtilities.MyHostType == modUtilities.ReturnType.ANNUAL)
            {
                // This local hides the field of the same name only inside this block; the field
                // keeps the uncast object assigned just above.
                var TaxReturn = (AnnualTaxReturn)theTaxReturn;
                Connection = TaxReturn.FileConnection;
                EntityID = TaxReturn.EntityID;
                modUtilities.MyHost1.OnEntitySelectedChanged += new PluginInterface2.IPluginHost.OnEntitySelectedChangedEventHandler(HostEvents_OnEntitySelectedChanged);
            }
            else if (modUtilities.MyHostType == modUtilities.ReturnType.PARENT)
            {
                var TaxReturn = (PayrollTaxReturn)theTaxReturn;
                Connection = TaxReturn.FileConnection;
                EntityID = TaxReturn.EntityID;
                modUtilities.MyHost2.OnEntitySelectedChanged += new PluginInterface.IPluginHost.OnEntitySelectedChangedEventHandler(HostEvents_OnEntitySelectedChanged);
            }
            else
            {
                var TaxReturn = (IELTaxReturn)theTaxReturn;
                Connection = TaxReturn.FileConnection;
                EntityID = TaxReturn.EntityID;
                modUtilities.MyHost3.OnEntitySelectedChanged += new PluginInterface3.IPluginHost.OnEntitySelectedChangedEventHandler(HostEvents_OnEntitySelectedChanged);
                // Any host that is neither ANNUAL nor PARENT gets no search panel and no toolbar,
                // so Add, Delete and Transfer can only be clicked under those two hosts.
                BasicSearchPanel.Visible = false;
                FormToolStrip.Visible = false;
            }

            // LoadData runs after the host type has set Connection and EntityID, since it reads
            // both.
            LoadData();
            Dock = DockStyle.Fill;
        }
        #endregion

        /// <summary>
        /// There are three overloads so that each host's delegate type has a matching handler; none
        /// of them reads its argument, and LoadData reloads with the stored EntityID.
        /// </summary>
        private void HostEvents_OnEntitySelectedChanged(AnnualTaxReturn theTaxReturn)
        {
            LoadData();
        }

        private void HostEvents_OnEntitySelectedChanged(PayrollTaxReturn theTaxReturn)
        {
            LoadData();
        }

        private void HostEvents_OnEntitySelectedChanged(IELTaxReturn theTaxReturn)
        {
            LoadData();
        }

        /// <summary>
        /// Fills the list, and under the IEL host also creates or refreshes the return data, so it
        /// can open a form as a side effect.
        /// </summary>
        private void LoadData()
        {
            // Clear Data
            foreach (ListViewItem item in QuartersListView.Items)
            {
                // Only items in FormsGroup are targeted, so the two designer-made Blank Returns
                // items stay. The comparison is binary, so the group name must match case exactly.
                if (Operators.CompareString(item.Group.Name, "FormsGroup", false) == 0)
                {
                    QuartersListView.Items.Remove(item);
                }
            }

            // Load Data
            try
            {
                TblFormsTableAdapter.Connection = Connection;
                // ClearBeforeFill is set in the designer, so the table holds only this entity's
                // rows after the fill. If the fill throws, the error goes to MyErrorHandler and
                // the row count below sees whatever the table still holds.
                TblFormsTableAdapter.Fill(DsClientData.tblForms, EntityID);
            }
            catch (Exception Exc)
            {
                modUtilities.MyErrorHandler(Exc);
            }

            if (DsClientData.tblForms.Rows.Count == 0)
            {
                // With no rows the placeholder named "NONE" is added; the double-click, Delete and
                // Transfer handlers check for that name.
                QuartersListView.Items.Add(NoQuarter);
            }
            else
            {
                foreach (var row in DsClientData.tblForms)
                {
                    var Item = new ListViewItem();
                    // The name carries the row's EntityID, for example "Q42"; the text shows only
                    // the current tax year, for example "Year 2011".
                    Item.Name = "Q" + row.EntityID;
                    Item.Text = "Year " + modUtilities.MyCurrentTaxYear;
                    Item.Group = QuartersListView.Groups["FormsGroup"];
                    QuartersListView.Items.Add(Item);
                }
            }

            if (modUtilities.MyHostType == modUtilities.ReturnType.IEL)
            {
                // Under IEL the control stays hidden, and the rest of this branch goes straight to
                // the transfer and the form.
                Visible = false;
                var F499R3Data = new dsClientData();
                var tblF499R3TA = new dsClientDataTableAdapters.tblF499R3TableAdapter();
                tblF499R3TA.Connection = Connection;
                tblF499R3TA.Fill(F499R3Data.tblF499R3, EntityID);
                // The tblF499R3 rows are read into a separate dataset only to test whether any
                // exist. If none exist, a tblForms row is inserted first, and TransferData then
                // runs in both cases.
                if (F499R3Data.tblF499R3.Rows.Count == 0)
                {
                    try
                    {
                        TblFormsTableAdapter.InsertForm(EntityID);
                        TblFormsTableAdapter.Fill(DsClientData.tblForms, EntityID);
                        var NewRow = (dsClientData.tblFormsRow)DsClientData.tblForms.Rows[0];
                        TransferData();
                    }
                    catch (Exception Exc)
                    {
                        modUtilities.MyErrorHandler(Exc);
                    }
                }
                else
                {
                    TransferData();
                }
            }
        }

        /// <summary>
        /// Closes open forms first, then fills the return for the tax-year range and opens the form
        /// only when the fill reports success.
        /// </summary>
        private void TransferData()
        {
            modUtilities.CloseOpenedForms(TaxReturn);
            string dateFrom = "1/1/" + Conversions.ToString(Conversions.ToDouble(modUtilities.MyCurrentTaxYear) - 1);
            string dateTo = "12/31/" + modUtilities.MyCurrentTaxYear;
            if (!validateQuarterAmounts(dateFrom, dateTo))
            {
                Interaction.MsgBox("Transfer Canceled", MsgBoxStyle.Critical, My.MySettingsProperty.Settings.MsgBoxTitle);
                return;
            }

            // IEL hosts fill through FillReturnIEL and all other hosts through FillReturn; both
            // receive the same range.
            if (modUtilities.MyHostType == modUtilities.ReturnType.IEL)
            {
                if (modTransferToReturn.FillReturnIEL(TaxReturn, EntityID, dateFrom, dateTo))
                {
                    var newForm = new frmF499R3_rev0106(TaxReturn, EntityID);
                    modUtilities.OpenaForm(TaxReturn, newForm);
                }
            }
            else if (modTransferToReturn.FillReturn(TaxReturn, EntityID, dateFrom, dateTo))
            {
                var newForm = new frmF499R3_rev0106(TaxReturn, EntityID);
                modUtilities.OpenaForm(TaxReturn, newForm);
            }
        }

        /// <summary>
        /// Builds a new item on each read, so every use adds a separate object.
        /// </summary>
        private ListViewItem NoQuarter
        {
            get
            {
                var Row = new ListViewItem();
                Row.Name = "NONE";
                Row.Text = "No Forms Created";
                // Turning this off lets the bold row font and the italic sub-item font apply
                // separately.
                Row.UseItemStyleForSubItems = false;
                Row.Font = new Font("Microsoft Sans Serif", 8f, FontStyle.Bold);
                var SubItem = new ListViewItem.ListViewSubItem();
                SubItem.Text = "Double Click or Press Add to Create Form";
                SubItem.Font = new Font("Microsoft Sans Serif", 8f, FontStyle.Italic);
                // Putting the placeholder in FormsGroup means the next LoadData removes it like
                // any form item.
                Row.Group = QuartersListView.Groups["FormsGroup"];
                Row.SubItems.Add(SubItem);
                return Row;
            }
        }

        /// <summary>
        /// Creates at most one form per tax year for the entity, then refreshes the list and opens
        /// the new form.
        /// </summary>
        private void CreateForm(int entity)
        {
            // Only the years "2010" and "2011" pass. A null year becomes "" and, like every other
            // year, gets the not-available message.
            switch (modUtilities.MyCurrentTaxYear ?? "")
            {
                case var @case when Operators.CompareString(@case, Conversions.ToString(2010), false) == 0:
                case var case1 when Operators.CompareString(case1, Conversions.ToString(2011), false) == 0:
                    {
                        break;
                    }

                default:
                    {
                        Interaction.MsgBox("This form is not avalilable yet.", MsgBoxStyle.Exclamation, My.MySettingsProperty.Settings.MsgBoxTitle);
                        return;
                    }
            }

            TblFormsTableAdapter.Connection = Connection;
            TblFormsTableAdapter.Fill(DsClientData.tblForms, entity);
            // The fill just above decides whether a form already exists, so a second form for the
            // same entity is refused with the message in the else branch.
            if (DsClientData.tblForms.Rows.Count <= 0)
            {
                try
                {
                    TblFormsTableAdapter.InsertForm(entity);
                    TblFormsTableAdapter.Fill(DsClientData.tblForms, entity);
                    var NewRow = (dsClientData.tblFormsRow)DsClientData.tblForms.Rows[0];
                    // LoadData runs after the insert so the new "Q" item replaces the placeholder
                    // before the form opens.
                    LoadData();
                    modUtilities.CloseOpenedForms(TaxReturn);
                    var newform = new frmF499R3_rev0106(TaxReturn, entity);
                    modUtilities.OpenaForm(TaxReturn, newform);
                }
                catch (Exception Exc)
                {
                    modUtilities.MyErrorHandler(Exc);
                }
            }
            else
            {
                Interaction.MsgBox("You can only create one form by tax year.", MsgBoxStyle.Information, My.MySettingsProperty.Settings.MsgBoxTitle);
            }
        }

        /// <summary>
        /// The template folder is worked out before any selection test, even though only the Blank
        /// Returns branch uses it.
        /// </summary>
        private void QuartersListView_DoubleClick(object sender, EventArgs e)
        {
            string TemplatePath;
            if (modUtilities.MyHostType == modUtilities.ReturnType.ANNUAL)
            {
                // The annual host reads its templates from the payroll installation: the last
                // "ANN" in the path becomes "PAY".
                TemplatePath = VALRENO.Utilities.Functions.ReplaceLastANN(modUtilities.MyApplicationPath.ToString(), "PAY") + @"\Templates";
            }
            else
            {
                TemplatePath = modUtilities.MyApplicationPath.ToString() + @"\Templates";
            }

            // Only the first selected item matters; MultiSelect is off in the designer.
            if (QuartersListView.SelectedItems.Count > 0)
            {
                var Selected = QuartersListView.SelectedItems[0];
                // A form item opens the stored form, the placeholder creates one, and any item
                // outside FormsGroup is treated as a blank return.
                if (Operators.CompareString(Selected.Group.Name, "FormsGroup", false) == 0)
                {
                    if (Operators.CompareString(Selected.Name, "NONE", false) == 0)
                    {
                        CreateForm(EntityID);
                    }
                    else
                    {
                        modUtilities.CloseOpenedForms(TaxReturn);
                        var newform = new frmF499R3_rev0106(TaxReturn, EntityID);
                        modUtilities.OpenaForm(TaxReturn, newform);
                    }
                }
                else
                {
                    // The template gets a data table with one empty row, so the PDF is previewed
                    // without filled values.
                    var newprint = new PrintDocumentInfo();
                    newprint.data = new System.Data.DataTable();
                    newprint.data.Rows.Add(newprint.data.NewRow());

                    // Runs through the selections and gets the resource for that item
                    switch (Selected.Index)
                    {
                        // Index is the item's position in Items. The designer adds the two blank
                        // items first and later items are appended, so 0 is the instructions and 1
                        // is the blank form.
                        case 0:
                            {
                                newprint.template = TemplatePath + @"\F499R3Instructions_rev01911.pdf";
                                break;
                            }

                        case 1:
                            {
                                newprint.template = TemplatePath + @"\F499R3_rev1911.pdf";
                                break;
                            }
                    }

                    newprint.evaluation = true;
                    var PDFManager = new PDFManager();
                    PDFManager.AddDocument(newprint);
                    // The exception is checked after AddDocument and again after Preview, and
                    // Preview runs even when AddDocument reported one.
                    if (PDFManager.returnedException is object)
                        modUtilities.MyErrorHandler(PDFManager.returnedException);
                    PDFManager.Preview();
                    if (PDFManager.returnedException is object)
                        modUtilities.MyErrorHandler(PDFManager.returnedException);
                }
            }
        }

        /// <summary>
        /// Goes to CreateForm with the stored entity, the same as the Add button.
        /// </summary>
        private void FirstQuarterToolStripMenuItem_Click(object sender, EventArgs e)
        {
            CreateForm(EntityID);
        }

        /// <summary>
        /// Nothing happens when the selection is a blank return or the placeholder; a message
        /// appears only when nothing is selected.
        /// </summary>
        private void DeleteQuarterButton_Click(object sender, EventArgs e)
        {
            if (QuartersListView.SelectedItems.Count > 0)
            {
                var Selected = QuartersListView.SelectedItems[0];
                if (Operators.CompareString(Selected.Group.Name, "FormsGroup", false) == 0)
                {
                    if (!(Operators.CompareString(Selected.Name, "NONE", false) == 0))
                    {
                        // Two confirmations are needed, Yes and then OK, before the row is
                        // deleted.
                        if (Interaction.MsgBox(string.Format("Are you sure you want to delete the Form for the year " + modUtilities.MyCurrentTaxYear + "?"), MsgBoxStyle.YesNo | MsgBoxStyle.Question, My.MySettingsProperty.Settings.MsgBoxTitle) == MsgBoxResult.Yes)
                        {
                            if (Interaction.MsgBox("Once you delete this form all information will be lost. Do you want to continue?", MsgBoxStyle.OkCancel | MsgBoxStyle.Critical, My.MySettingsProperty.Settings.MsgBoxTitle) == MsgBoxResult.Ok)
                            {
                                try
                                {
                                    TblFormsTableAdapter.Connection = Connection;
                                    TblFormsTableAdapter.DeleteForm(EntityID);
                                    // The list is reloaded before the forms are closed, so the
                                    // placeholder shows if no form is left.
                                    LoadData();
                                    modUtilities.CloseOpenedForms(TaxReturn);
                                }
                                catch (Exception Exc)
                                {
                                    modUtilities.MyErrorHandler(Exc);
                                }
                            }
                        }
                    }
                }
            }
            else
            {
                Interaction.MsgBox("Please select a form to delete.", MsgBoxStyle.Critical, My.MySettingsProperty.Settings.MsgBoxTitle);
            }
        }

        /// <summary>
        /// The toolbar is hidden under IEL, so this path always uses FillReturn rather than
        /// FillReturnIEL.
        /// </summary>
        private void ImportQuarterButton_Click(object sender, EventArgs e)
        {
            if (QuartersListView.SelectedItems.Count > 0)
            {
                var Selected = QuartersListView.SelectedItems[0];
                if (Operators.CompareString(Selected.Group.Name, "FormsGroup", false) == 0)
                {
                    if (!(Operators.CompareString(Selected.Name, "NONE", false) == 0))
                    {
                        // The prompt uses the item text, for example "Year 2011".
                        if (Interaction.MsgBox(string.Format("Are you sure you want to transfer the {0} and override the current information?", Selected.Text), MsgBoxStyle.YesNo | MsgBoxStyle.Question, My.MySettingsProperty.Settings.MsgBoxTitle) == MsgBoxResult.Yes)
                        {
                            // Open forms close before the range check and before the fill, so a
                            // cancelled transfer still leaves them closed.
                            modUtilities.CloseOpenedForms(TaxReturn);
                            string dateFrom;
                            string dateTo;
                            dateFrom = "1/1/" + Conversions.ToString(Conversions.ToDouble(modUtilities.MyCurrentTaxYear) - 1);
                            dateTo = "12/31/" + modUtilities.MyCurrentTaxYear;
                            if (!validateQuarterAmounts(dateFrom, dateTo))
                            {
                                Interaction.MsgBox("Transfer Canceled", MsgBoxStyle.Critical, My.MySettingsProperty.Settings.MsgBoxTitle);
                                return;
                            }

                            if (modTransferToReturn.FillReturn(TaxReturn, EntityID, dateFrom, dateTo))
                            {
                                var newform = new frmF499R3_rev0106(TaxReturn, EntityID);
                                modUtilities.OpenaForm(TaxReturn, newform);
                            }
                        }
                    }
                }
            }
            else
            {
                Interaction.MsgBox("Please select a form to transfer.", MsgBoxStyle.Critical, My.MySettingsProperty.Settings.MsgBoxTitle);
            }
        }

        private void AddQuarterButton_Click(object sender, EventArgs e)
        {
            CreateForm(EntityID);
        }

        /// <summary>
        /// Returns true for any range, so both callers always go on to the transfer.
        /// </summary>
        private bool validateQuarterAmounts(string dateFrom, string dateTo)
        {
            return true;
        }
    }
}
