/*
 * Edits one entity's F499R3 reconciliation record and its physical address in a user control,
 * loading both from the tax return's database connection and writing them back through table
 * adapters. The constructor gets the connection and entity ID from whichever tax-return type the
 * host uses, then LoadData fills the dataset. For the IEL host, LoadData also locks the amount
 * fields and localizes the headings. ValidData flags each bad address or date field on the error
 * provider, and SaveData runs it before committing both binding sources. CloseForm is reached from
 * the Validating event and the Cancel button; it asks about unsaved F499R3 changes and returns
 * false to keep the control open.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using VALRENO.Utilities;

namespace GarmeVel
{
    public partial class frmF499R3_rev0106 : UserControl
    {
        /// <summary>
        /// Held as object and cast to AnnualTaxReturn, PayrollTaxReturn or IELTaxReturn according
        /// to the host type; it is also passed on to Printpdf and to the container lookup.
        /// </summary>
        private object TaxReturn;
        /// <summary>
        /// Shared by both table adapters, so it must be set before LoadData runs.
        /// </summary>
        private System.Data.OleDb.OleDbConnection Connection;
        private int EntityID;
        /// <summary>
        /// Stays true except in the IEL host with a non-English UI culture; GetTextLanguage and
        /// LoadData read it.
        /// </summary>
        private bool ENGLanguage = true;
        private bool PrintButon = false;
        private VALRENO.Utilities.Functions Utilities = new VALRENO.Utilities.Functions();
        public frmF499R3_rev0106(object theTaxReturn, int EntityID)
        {
            // Validating is cancelled when CloseForm returns false, so focus cannot leave the
            // control while the user chooses Cancel or a save fails.
            this.Validating += frmF499R3_rev0106_Validating;
            InitializeComponent();
            TaxReturn = theTaxReturn;
            if (GarmeVel.modUtilities.MyHostType == modUtilities.ReturnType.ANNUAL)
            {
                // Inside each branch, EntityID names the constructor parameter, so the tax
                // return's own entity ID replaces the argument before it is stored and passed to
                // LoadData.
                var TaxReturnData = (AnnualTaxReturn)TaxReturn;
                Connection = TaxReturnData.FileConnection;
                EntityID = TaxReturnData.EntityID;
            }
            else if (GarmeVel.modUtilities.MyHostType == modUtilities.ReturnType.PARENT)
            {
                var TaxReturnData = (PayrollTaxReturn)TaxReturn;
                Connection = TaxReturnData.FileConnection;
                EntityID = TaxReturnData.EntityID;
            }
            else
            {
                var TaxReturnData = (IELTaxReturn)TaxReturn;
                Connection = TaxReturnData.FileConnection;
                EntityID = TaxReturnData.EntityID;
                // Only the IEL host switches language. The language part of the culture is compared,
                // so a culture such as "en-US" keeps English; the annual and parent hosts keep English.
                ENGLanguage = Conversions.ToBoolean(Interaction.IIf(Operators.CompareString(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName, "en", false) == 0, true, false));
            }

            this.EntityID = EntityID;
            // LoadData runs after Connection and ENGLanguage are set, because it assigns the
            // connection to the adapters and reads the language for the Spanish headings.
            LoadData(EntityID);

            Font = My.MySettingsProperty.Settings.DefaultFont;
            ForeColor = My.MySettingsProperty.Settings.DefaultForeColor;
            BackColor = My.MySettingsProperty.Settings.DefaultBackgroundColor;

            // The IEL host hides the CustomPanel3 header strip; the other hosts show it with the
            // current tax year and apply the header colors.
            if (GarmeVel.modUtilities.MyHostType == modUtilities.ReturnType.IEL)
            {
                CollapsablePanel1.HeadingFont = My.MySettingsProperty.Settings.DefaultHeaderFont;
                CollapsablePanel2.HeadingFont = My.MySettingsProperty.Settings.DefaultHeaderFont;
                CollapsablePanel3.HeadingFont = My.MySettingsProperty.Settings.DefaultHeaderFont;
                CustomPanel3.Visible = false;
            }
            else
            {
                CollapsablePanel2.HeadingBackColor = My.MySettingsProperty.Settings.DefaultHeaderBackgroundColor;
                CollapsablePanel2.HeadingFont = My.MySettingsProperty.Settings.DefaultHeaderFont;
                CollapsablePanel2.HeadingForeColor = My.MySettingsProperty.Settings.DefaultHeaderForeColor;
                CollapsablePanel1.HeadingBackColor = My.MySettingsProperty.Settings.DefaultHeaderBackgroundColor;
                CollapsablePanel1.HeadingFont = My.MySettingsProperty.Settings.DefaultHeaderFont;
                CollapsablePanel1.HeadingForeColor = My.MySettingsProperty.Settings.DefaultHeaderForeColor;
                CollapsablePanel3.HeadingBackColor = My.MySettingsProperty.Settings.DefaultHeaderBackgroundColor;
                CollapsablePanel3.HeadingFont = My.MySettingsProperty.Settings.DefaultHeaderFont;
                CollapsablePanel3.HeadingForeColor = My.MySettingsProperty.Settings.DefaultHeaderForeColor;
                HeaderTextLabel.Text =  "Form 499 R-3 for Year " + GarmeVel.modUtilities.MyCurrentTaxYear;
            }
        }

        private void frmF499R3_rev0106_Validating(object sender, CancelEventArgs e)
        {
            if (this.CloseForm() == false) 
            {
                e.Cancel = true;
            }
        }

        private bool ValidData()
        {
            // Every check runs, even after a failure, so each field's error icon is set or cleared
            // on the same pass. Counter only decides the result.
            var Counter = default(int);
            string Msg = "";

            // The emptiness test uses the raw text, while the length test trims it. For example, "
            // " is not empty, but its trimmed length is 0 < 4, so it gets the minimum-length
            // message.
            if (string.IsNullOrEmpty(PhysicalAddress1TextBox.Text))
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include the postal address.", "Favor de incluir la dirección postal.");
            }
            else if (Strings.Trim(PhysicalAddress1TextBox.Text).Length < 4)
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include a minimum of 4 characters for the postal address.", "Favor de incluir como mínimo 4 letras en la dirección postal.");
            }

            // An empty Msg clears any earlier error icon on this field.
            CEGerror.SetError(PhysicalAddress1TextBox, Msg);
            Msg = "";

            if (string.IsNullOrEmpty(PhysicalCityTextBox.Text))
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.");
            }
            else if (Strings.Trim(PhysicalCityTextBox.Text).Length < 4)
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.");
            }

            CEGerror.SetError(PhysicalCityTextBox, Msg);
            Msg = "";

            // State must trim to at least 2 characters. The digit test runs only when the trimmed
            // value is exactly 2 characters: "P1" fails and "PR" passes.
            if (string.IsNullOrEmpty(PhysicalStateTextBox.Text))
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include the state.", "Favor de incluir el pais.");
            }
            else if (Strings.Trim(PhysicalStateTextBox.Text).Length < 2)
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.");
            }
            else if (Strings.Trim(PhysicalStateTextBox.Text).Length == 2 & !ValidState(PhysicalStateTextBox.Text))
            {
                Counter += 1;
                Msg = GetTextLanguage("Please enter a valid state", "Favor de incluir solo letras en el pais.");
            }

            CEGerror.SetError(PhysicalStateTextBox, Msg);
            Msg = "";

            // TextMaskFormat excludes prompts and literals, so Text holds only the typed digits.
            // "00901" has length 5 and passes, while "0090" fails.
            if (string.IsNullOrEmpty(PhysicalZipCodeMaskedTextBox.Text))
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.");
            }
            else if (Strings.Trim(PhysicalZipCodeMaskedTextBox.Text).Length < 5)
            {
                Counter += 1;
                Msg = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.");
            }

            CEGerror.SetError(PhysicalZipCodeMaskedTextBox, Msg);
            Msg = "";

            // The start date is required. An empty box and an unparsable or too-late date both
            // produce the same message.
            if (F499R3OperStartingDateTextBox.Text.Trim().Length > 0)
            {
                if (Operators.ConditionalCompareObjectEqual(ValidDate(F499R3OperStartingDateTextBox.Text), false, false))
                {
                    Counter += 1;
                    Msg = GetTextLanguage("Please use a valid date. (MONTH/DAY/YEAR)", "Favor de escribir una fecha válida. (MES/DIA/AÑO)");
                }
            }
            else
            {
                Counter += 1;
                Msg = GetTextLanguage("Please use a valid date. (MONTH/DAY/YEAR)", "Favor de escribir una fecha válida. (MES/DIA/AÑO)");
            }

            // The error icon is attached to the date label lblDateStart, not to the text box.
            CEGerror.SetError(lblDateStart, Msg);
            Msg = "";

            if (Counter != 0)
            {
                {
                    return false;
                }
            }

            return true;
        }

        /// <summary>
        /// Saves the data on the formular.
        /// </summary>
        private bool SaveData()
        {
            bool returnValue = default;
            if (ValidData())
            {
                try
                {
                    // EndEdit pushes pending control values into the dataset rows before Update
                    // writes them out. F499R3 is written first, then basic info.
                    TblF499R3BindingSource.EndEdit();
                    TblF499R3TableAdapter.Update(DsClientData.tblF499R3);

                    TblBasicInfoBindingSource.EndEdit();
                    TblBasicInfoTableAdapter.Update(DsClientData.tblBasicInfo);

                    returnValue = true;
                }
                catch (Exception e)
                {
                    GarmeVel.modUtilities.MyErrorHandler(e);
                    returnValue = false;
                }
            }

            return returnValue;
        }

        /// <summary>
        /// Get the correspondent label for English or Spanish text
        /// </summary>
        private string GetTextLanguage(string parEnglishText, string parSpanishText)
        {
            if (ENGLanguage)
            {
                return parEnglishText;
            }

            return parSpanishText;
        }

        private bool ValidState(string State)
        {
            // Checks the first two characters with Mid. If either one is numeric, the state is
            // rejected, so "A1" and "1A" return false.
            if (Versioned.IsNumeric(Strings.Mid(State, 1, 1)) | Versioned.IsNumeric(Strings.Mid(State, 2, 1)))
            {
                return false;
            }

            return true;
        }

        /// <summary>
        /// Returns a boxed bool, which ValidData compares to false through Operators. For example,
        /// "01/15/2011" gives true, "01/01/2012" is after the cutoff and gives false, and
        /// unparsable text gives false.
        /// </summary>
        private object ValidDate(string theDate)
        {
            DateTime CompareDate = Conversions.ToDate("12/31/2011");
            if (Information.IsDate(theDate))
            {
                DateTime CurrentDate = Conversions.ToDate(theDate);
                if (DateTime.Compare(CurrentDate, CompareDate) <= 0)
                    return true;
                return false;
            }

            return false;
        }

        /// <summary>
        /// Sets the formular with the correspondents data
        /// </summary>
        private void LoadData(int EntityID)
        {
            try
            {
                // Both adapters are filtered by the entity ID. ClearBeforeFill is set in the
                // designer, so a refill replaces rows instead of appending them.
                TblF499R3TableAdapter.Connection = Connection;
                TblF499R3TableAdapter.Fill(DsClientData.tblF499R3, EntityID);

                TblBasicInfoTableAdapter.Connection = Connection;
                TblBasicInfoTableAdapter.Fill(DsClientData.tblBasicInfo, EntityID);

            }
            catch (Exception e)
            {
                GarmeVel.modUtilities.MyErrorHandler(e);
            }

            // In the IEL host the amount and statement-count fields become read-only, and the
            // signature panel and amended checkbox are hidden.
            if (GarmeVel.modUtilities.MyHostType == modUtilities.ReturnType.IEL)
            {
                F499R301NumericTextBox.ReadOnly = true;
                F499R302NumericTextBox.ReadOnly = true;
                F499R303NumericTextBox.ReadOnly = true;
                F499R304NumericTextBox.ReadOnly = true;
                F499R305NumericTextBox.ReadOnly = true;
                F499R306NumericTextBox.ReadOnly = true;
                F499R307NumericTextBox.ReadOnly = true;
                F499R308NumericTextBox.ReadOnly = true;
                F499R309NumericTextBox.ReadOnly = true;
                F499R310NumericTextBox.ReadOnly = true;
                F499R311NumericTextBox.ReadOnly = true;
                F499R3NumberStatementsNumericTextBox.ReadOnly = true;


                CollapsablePanel3.Visible = false;
                F499R3AmendedCheckBox.Visible = false;
                if (ENGLanguage == false)
                {
                    CollapsablePanel1.HeaderText = "Información Básica";
                    CollapsablePanel2.HeaderText = "Estado de Reconciliación de Contribución sobre Ingresos Retenida";
                    HeaderTextLabel.Text = "499 R-3 - Estado de Reconciliación de Contribución sobre Ingresos Retenida";
                }

            }
        }

        public bool CloseForm()
        {
            // With no F499R3 row loaded for this entity, Current is null and there is nothing to
            // save, so the control may close.
            var drv = (DataRowView)TblF499R3BindingSource.Current;
            if (drv == null)
                return true;
            DataRow dr = drv.Row;

            // The user is prompted only when the row has changes and is new or being edited;
            // otherwise closing goes ahead silently.
            if (Utilities.DataRowChanged(dr) & (drv.IsNew | drv.IsEdit))
            {
                switch (Interaction.MsgBox("Do you wish to save changes made?", MsgBoxStyle.YesNoCancel | MsgBoxStyle.Question, My.MySettingsProperty.Settings.MsgBoxTitle))
                {
                    case MsgBoxResult.Cancel:
                        {
                            return false;
                        }

                    case MsgBoxResult.Yes:
                        {
                            // A failed save, including failed validation, returns false so the
                            // control stays open with its error icons showing.
                            if (SaveData() == false)
                                return false;
                            break;
                        }

                    case MsgBoxResult.No:
                        {
                            // Only the F499R3 binding source is cancelled here; the basic-info
                            // binding is left as is.
                            TblF499R3BindingSource.CancelEdit();
                            break;
                        }
                }
            }

            return true;
        }

        private void btnF499R3OperStartingDate_Click(object sender, EventArgs e)
        {
            // The calendar is built with the TaxYear setting and opened on the box's current text;
            // its return value replaces that text.
            var NewCalendarDate = new VALRENO.Utilities.Calendar(Conversions.ToInteger(My.MySettingsProperty.Settings.TaxYear));
            F499R3OperStartingDateTextBox.Text = NewCalendarDate.OpenCalendar(F499R3OperStartingDateTextBox.Text, null);
        }

        private void btnF499R3Date_Click(object sender, EventArgs e)
        {
            var NewCalendarDate = new VALRENO.Utilities.Calendar(Conversions.ToInteger(My.MySettingsProperty.Settings.TaxYear));
            F499R3DateTextBox.Text = NewCalendarDate.OpenCalendar(F499R3DateTextBox.Text, null);
        }

        private void btnPrint_Click(object sender, EventArgs e)
        {
            // Printing requires the same validation as saving. SaveData then commits the edits
            // before the preview, and its result is not checked.
            if (ValidData())
            {
                PrintButon = true;
                var printForm = new Printpdf(TaxReturn);
                SaveData();
                printForm.PrintOrSave(PDFAction.Preview, EntityID);
            }
        }

        private void btnCancel_Click(object sender, EventArgs e)
        {
            if (this.CloseForm() == false)
                return;

            // Find and remove control from panel

            modUtilities.get_MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(this.Name);
        }

        private void btnSave_Click(object sender, EventArgs e)
        {
            // On failure no message box appears here; validation problems show as error icons and
            // exceptions go through MyErrorHandler.
            if (SaveData())
            {
                Interaction.MsgBox(GetTextLanguage("Changes saved succesfully!", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, My.MySettingsProperty.Settings.MsgBoxTitle);
            }
        }
    }

}
