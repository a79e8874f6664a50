/*
 * Builds the print settings for one F499R3 PDF and passes them to a PDF manager to print, preview
 * or save. The constructor reads the file connection and entity id from the return object, casting
 * it by host type. PrintDocument uses both to fill the report table, set the fixed calendar-year
 * period, and split the first row into character boxes through DivideByFields. For the IEL host it
 * also compares W-2 and W-2c counts to choose between a draft watermark and an e-filed stamp with
 * a date. PrintOrSave calls PrintDocument, adds the result to the manager, runs the chosen action
 * and reports any exception the manager records.
 */
using System;
using System.Collections.Generic;
using System.Data.OleDb;
using GarmeVel.dsClientDataTableAdapters;
using VALRENO.Utilities;
using VALRENO.Utilities.PDFClass;
using Microsoft.VisualBasic.CompilerServices;

namespace GarmeVel
{
    public class Printpdf
    {
        private object TaxReturn;
        /// <summary>
        /// Set once in the constructor and given to every table adapter in PrintDocument; nothing
        /// here opens or closes it.
        /// </summary>
        private OleDbConnection Connection;
        /// <summary>
        /// Key passed to each entity-filtered Fill; stays 0 only if the constructor cast fails
        /// before it is set.
        /// </summary>
        private int EntityID = 0;
        /// <summary>
        /// The concrete type of theTaxReturn must match modUtilities.MyHostType, otherwise the cast
        /// throws.
        /// </summary>
        public Printpdf(object theTaxReturn)
        {
            TaxReturn = theTaxReturn;
            // Each branch reads the same two members, FileConnection and EntityID, from a
            // different return type chosen by the host.
            if (modUtilities.MyHostType == modUtilities.ReturnType.ANNUAL)
            {
                AnnualTaxReturn TaxReturn = (AnnualTaxReturn)theTaxReturn;
                Connection = TaxReturn.FileConnection;
                EntityID = TaxReturn.EntityID;
            }
            else if (modUtilities.MyHostType == modUtilities.ReturnType.PARENT)
            {
                PayrollTaxReturn TaxReturn = (PayrollTaxReturn)theTaxReturn;
                Connection = TaxReturn.FileConnection;
                EntityID = TaxReturn.EntityID;
            }
            else
            {
                IELTaxReturn TaxReturn = (IELTaxReturn)theTaxReturn;
                Connection = TaxReturn.FileConnection;
                EntityID = TaxReturn.EntityID;
            }
        }
        #region Forms sections start here
        /// <summary>
        /// Returns a new PrintDocumentInfo holding the divided data, the named parameters, the
        /// evaluation flag and the template path, or throws; it does not return null.
        /// </summary>
        private VALRENO.Utilities.PDFClass.PrintDocumentInfo PrintDocument(int QID)
        {
            string TemplatePath;
            if (modUtilities.MyHostType == modUtilities.ReturnType.ANNUAL)
            {
                // Annual installs share the payroll templates, found by replacing the last "ANN"
                // in the application path with "PAY".
                TemplatePath = VALRENO.Utilities.Functions.ReplaceLastANN(modUtilities.MyApplicationPath.ToString(), "PAY") + @"\Templates";
            }
            else if (modUtilities.MyHostType == modUtilities.ReturnType.PARENT)
            {
                // PARENT and IEL hosts both read templates from their own application folder.
                TemplatePath = modUtilities.MyApplicationPath.ToString() + @"\Templates";
            }
            else
            {
                TemplatePath = modUtilities.MyApplicationPath.ToString() + @"\Templates";
            }

            VALRENO.Utilities.PDFClass.PrintDocumentInfo prnDc = null;
            
            // F499R3
            tblF499R3_rptTableAdapter TblF499R3_rpt_Table_Adapter = new tblF499R3_rptTableAdapter();
            dsClientData dsF499R3Form = new dsClientData();
            DivideByFields divideFields1 = new DivideByFields();
            prnDc = new VALRENO.Utilities.PDFClass.PrintDocumentInfo();

            // The connection must be assigned before Fill, since the adapter has no other source
            // for it.
            TblF499R3_rpt_Table_Adapter.Connection = Connection;

            // Only row 0 of this table is used later, by setvals and by CreateDividedDS.
            TblF499R3_rpt_Table_Adapter.Fill(dsF499R3Form.tblF499R3_rpt, EntityID);

            // The period is always the full calendar year, given as separate Spanish day and month
            // parameters and as English date strings.
            SetPar(ref prnDc, "DayStart_SPA", "1");
            SetPar(ref prnDc, "MonthStart_SPA", "enero");

            SetPar(ref prnDc, "DayEnd_SPA", "31");
            SetPar(ref prnDc, "MonthEnd_SPA", "diciembre");

            SetPar(ref prnDc, "DateStart_Eng", "January 1");
            SetPar(ref prnDc, "DateEnd_Eng", "December 31");

            // Must run before splitting, since it fills PostalAddress, which then gets divided
            // into boxes.
            setvals((dsClientData.tblF499R3_rptRow)dsF499R3Form.tblF499R3_rpt.Rows[0]);
            
            // Assumes the fill returned at least one row for EntityID; an empty result throws.
            prnDc.data = divideFields1.CreateDividedDS(dsF499R3Form, dsF499R3Form.tblF499R3_rpt.TableName);
            // Only the IEL host checks the e-file status; all other hosts take the evaluation and
            // watermark path in the else branch.
            if (modUtilities.MyHostType == modUtilities.ReturnType.IEL)
            {
                // The IEL output is never an evaluation copy, whatever the demo setting.
                prnDc.evaluation = false;

                int numW2, numW2Sent, numW2cSent, numW2c;
                // 1/1/1900 is used when a date is missing or cannot be read, so a real date always
                // wins the comparison below.
                DateTime W2EDate = Conversions.ToDate("1/1/1900");
                DateTime W2CEDate = Conversions.ToDate("1/1/1900");
                // Counts stay 0 when a count query returns no rows, which leads to the watermark
                // below because numW2Sent is 0.
                numW2 = numW2Sent = numW2cSent = numW2c = 0;

                #region EF
                dsClientDataTableAdapters.tblW2FormsTableAdapter W2EFDataTableAdapter = new dsClientDataTableAdapters.tblW2FormsTableAdapter();
                dsClientDataTableAdapters.tblW2EFTableAdapter StateEFDataTableAdapter = new dsClientDataTableAdapters.tblW2EFTableAdapter();
                dsClientDataTableAdapters.tblW2cFormsTableAdapter W2CEFTableDataTableAdapter = new dsClientDataTableAdapters.tblW2cFormsTableAdapter();
                dsClientDataTableAdapters.tblW2cEFTableAdapter StateCEFDataTableAdapter = new dsClientDataTableAdapters.tblW2cEFTableAdapter();
                dsClientDataTableAdapters.tblW2EFDateTableAdapter W2EFDateTableAdapter = new dsClientDataTableAdapters.tblW2EFDateTableAdapter();
                dsClientDataTableAdapters.tblW2cEFDateTableAdapter W2CEFDateTableAdapter = new dsClientDataTableAdapters.tblW2cEFDateTableAdapter();

                W2EFDataTableAdapter.Connection = Connection;
                StateEFDataTableAdapter.Connection = Connection;
                W2CEFTableDataTableAdapter.Connection = Connection;
                StateCEFDataTableAdapter.Connection = Connection;
                W2EFDateTableAdapter.Connection = Connection;
                W2CEFDateTableAdapter.Connection = Connection;

                // The four count tables are filtered by EntityID, while the two date tables are
                // filled without an entity key.
                W2EFDataTableAdapter.Fill(dsF499R3Form.tblW2Forms, EntityID);
                StateEFDataTableAdapter.Fill(dsF499R3Form.tblW2EF, EntityID);
                W2CEFTableDataTableAdapter.Fill(dsF499R3Form.tblW2cForms, EntityID);
                StateCEFDataTableAdapter.Fill(dsF499R3Form.tblW2cEF, EntityID);
                W2EFDateTableAdapter.Fill(dsF499R3Form.tblW2EFDate);
                W2CEFDateTableAdapter.Fill(dsF499R3Form.tblW2cEFDate);
                #endregion
                if (dsF499R3Form.tblW2Forms.Rows.Count > 0)
                {
                    // The count is the first column of the first row; a null or non-numeric value
                    // makes ToInteger throw.
                    numW2 = Conversions.ToInteger(dsF499R3Form.tblW2Forms.Rows[0][0]);
                }

                if (dsF499R3Form.tblW2EF.Rows.Count > 0)
                {
                    numW2Sent = Conversions.ToInteger(dsF499R3Form.tblW2EF.Rows[0][0]);
                }

                if (dsF499R3Form.tblW2cForms.Rows.Count > 0)
                {
                    numW2c = Conversions.ToInteger(dsF499R3Form.tblW2cForms.Rows[0][0]);
                }

                if (dsF499R3Form.tblW2cEF.Rows.Count > 0)
                {
                    numW2cSent = Conversions.ToInteger(dsF499R3Form.tblW2cEF.Rows[0][0]);
                }

                if (dsF499R3Form.tblW2EFDate.Rows.Count > 0)
                {
                    try
                    {
                        // A value that cannot be read as a date is swallowed, so W2EDate keeps its
                        // 1900 default.
                        W2EDate = Conversions.ToDate(dsF499R3Form.tblW2EFDate.Rows[0][0]);
                    }
                    catch (Exception ex) { }
                }

                if (dsF499R3Form.tblW2cEFDate.Rows.Count > 0)
                {
                    try
                    {
                        // Same fallback as above: an unreadable W-2c date leaves W2CEDate at 1900.
                        W2CEDate = Conversions.ToDate(dsF499R3Form.tblW2cEFDate.Rows[0][0]);
                    }
                    catch (Exception ex) { }
                }

                // The form shows e-filed only when at least one W-2 was sent and every W-2 and
                // W-2c was sent; otherwise it gets the draft watermark.
                if (numW2Sent == 0 || numW2Sent != numW2  || numW2cSent != numW2c)
                {
                    // Example: numW2 5, numW2Sent 5, numW2c 1, numW2cSent 0 gives 0 != 1, so the
                    // watermark is set and no date is printed.
                    SetPar(ref prnDc, "WatermarkIEL", GarmeVel.My.Resources.ReportsAndMessages.ReportWatermarkNoEF);
                }
                else
                {
                    // Reached only when every count matches and at least one W-2 was sent, so the
                    // e-filed stamp and a date are always set together.
                    SetPar(ref prnDc, "EFSigned", GarmeVel.My.Resources.ReportsAndMessages.ReportEFiledSigned);
                    // The later of the two e-file dates is printed; if they are equal the W-2c
                    // date is used.
                    if (DateTime.Compare(W2EDate, W2CEDate) > 0)
                    {
                        SetPar(ref prnDc, "F499R3Date", Conversions.ToString(W2EDate));
                    }
                    else
                    {
                        SetPar(ref prnDc, "F499R3Date", Conversions.ToString(W2CEDate));
                    } 
                }
                // Row 0 is known to exist here, since CreateDividedDS above would already have
                // thrown on an empty table.
                dsClientData.tblF499R3_rptRow F499R3row = dsF499R3Form.tblF499R3_rpt[0];
                // Any W-2c causes the form to be marked amended, even when the stored flag is
                // false.
                if (!F499R3row.F499R3Amended && numW2c > 0)
                {
                    // When the stored flag is already true, this parameter is not added.
                    SetPar(ref prnDc, "F499R3Amended", Convert.ToString(true));
                }

                // The parameter named by parValreno is always set to an empty string for IEL
                // output.
                SetPar(ref prnDc, GarmeVel.My.Resources.ReportsAndMessages.parValreno, "");

                if (modUtilities.MyHostType == modUtilities.ReturnType.IEL)
                {
                    // Adds the tax year label from the resources under the name given by
                    // parTaxYear.
                    SetPar(ref prnDc, GarmeVel.My.Resources.ReportsAndMessages.parTaxYear, GarmeVel.My.Resources.ReportsAndMessages.ReportsTaxYear);
                }
            }
            else
            {
                // Outside the e-file host, demo mode marks the output as an evaluation copy, and
                // the user's watermark applies only to non-evaluation output.
                prnDc.evaluation = modUtilities.MyIsDemo;
                // The watermark needs both a non-demo copy and the UseWatermarkPAY setting; its
                // text comes from WatermarkPAY.
                if (!prnDc.evaluation && My.MySettingsProperty.Settings.UseWatermarkPAY)
                    SetPar(ref prnDc, GarmeVel.My.Resources.ReportsAndMessages.parWatermark, My.MySettingsProperty.Settings.WatermarkPAY);
            }

            // The template file name is fixed here and must exist in the Templates folder.
            prnDc.template = TemplatePath + @"\F499R3_rev1911.pdf";
            return prnDc;
        }
        #endregion Forms sections end here
        /// <summary>
        /// Writes into the typed row inside the dataset, so CreateDividedDS, which reads the same
        /// table, sees the combined address.
        /// </summary>
        private void setvals(GarmeVel.dsClientData.tblF499R3_rptRow row)
        {
            try
            {
                // Fails silently if an address part is null, leaving PostalAddress as it was.
                row.PostalAddress = row.PostalAddress1 + " " + row.PostalAddress2;
            }
            catch (Exception error) { }
        }

        /// <summary>
        /// Parameters are stored by name in the document's parameters collection for the PDF
        /// manager to read.
        /// </summary>
        public void SetPar(ref VALRENO.Utilities.PDFClass.PrintDocumentInfo doc, string parameterName, string ParameterValue)
        {
            // Dictionary.Add throws if the same parameter name is set twice on one document.
            doc.parameters.Add(parameterName, ParameterValue);
        }
        /// <summary>
        /// QID is passed on unchanged to PrintDocument.
        /// </summary>
        public void PrintOrSave(PDFAction Action, int QID)
        {
            VALRENO.Utilities.PDFClass.PrintDocumentInfo pdfdocSch;
            // Keyed by one fixed name, so it holds at most one document.
            Dictionary<string, VALRENO.Utilities.PDFClass.PrintDocumentInfo> aDocs = new Dictionary<string, VALRENO.Utilities.PDFClass.PrintDocumentInfo>();

            PDFManager MyPrinter = new PDFManager();

            pdfdocSch = null;

            pdfdocSch = PrintDocument(QID);
            // PrintDocument either returns a document or throws, so in practice the document is
            // always added.
            if (pdfdocSch != null)
                aDocs.Add("GARMEVEL-PAYROLL", pdfdocSch);

            foreach (PrintDocumentInfo doc in aDocs.Values)
            {
                // The manager reports failures through returnedException instead of throwing, so
                // it is checked after each call.
                MyPrinter.AddDocument(doc);
                // Errors from adding a document are reported, but printing still goes ahead.
                if (MyPrinter.returnedException != null)
                {
                    GarmeVel.modUtilities.MyErrorHandler(MyPrinter.returnedException);
                }
            }

            // An Action outside these three cases runs nothing, and only the exception check below
            // still happens.
            switch (Action)
            {
                case PDFAction.Print:
                    MyPrinter.Print();
                    break;
                case PDFAction.Preview:
                    MyPrinter.Preview();
                    break;
                case PDFAction.Save:
                    MyPrinter.Save();
                    break;
            }

            // Checked again after the action so that errors from printing, previewing or saving
            // are also passed to the error handler.
            if (MyPrinter.returnedException != null)
            {
                GarmeVel.modUtilities.MyErrorHandler(MyPrinter.returnedException);
            }
        }
    }
}
