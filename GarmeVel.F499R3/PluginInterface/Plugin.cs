/*
 * Adapts the host's payroll-return contract to static helpers in modUtilities, usually by
 * unwrapping the PayrollTaxReturn to its FileConnection, and sometimes its EntityID, before the
 * call. Host and Initialize write to modUtilities statics (MyHost2 and MyHostType), so that state
 * is shared by every Plugin instance rather than held per object. Initialize must run before
 * printing, because it tells the shared code which return type to expect. The only instance state
 * is the navigation control built on request.
 */
using System;
using System.Data.OleDb;
using VALRENO.Utilities;
using GarmeVel.dsClientDataTableAdapters;
using System.Windows.Forms;

namespace GarmeVel.PluginInterface
{
    /// <summary>
    /// Entry point used when the host loads the plugin as a payroll return; most members forward to
    /// modUtilities.
    /// </summary>
    public class Plugin : InformativeReturn
    {
        /// <summary>
        /// Holds only the most recent control from get_RelatedControl; each call replaces it, and
        /// nothing else in this class reads it.
        /// </summary>
        private NavigationControl NavControl;

        #region Report Methods

        /// <summary>
        /// Only the return's file connection is passed on, so the structure is built against that
        /// open database.
        /// </summary>
        public bool CreateStructure(GarmeVel.PayrollTaxReturn PayrollTaxReturn)
        {
            return modUtilities.MyCreateStructure(PayrollTaxReturn.FileConnection);
        }

        public string Description
        {
            get
            {
                return modUtilities.MyDescription;
            }
        }

        public void Dispose()
        {
        }

        public bool FileConsistency(GarmeVel.PayrollTaxReturn PayrollTaxReturn)
        {
            return modUtilities.MyFileConsistency(PayrollTaxReturn.FileConnection);
        }

        /// <summary>
        /// The static MyHost2 holds the host, so setting it through one Plugin instance changes it
        /// for all of them, separately from MyHost3 used by the e-file entry point.
        /// </summary>
        public IPluginHost Host
        {
            get
            {
                return modUtilities.MyHost2;
            }
            set
            {
                modUtilities.MyHost2 = value;
            }
        }

        public void Initialize()
        {
            // Printpdf then casts the tax return to PayrollTaxReturn, so the host must pass that
            // type.
            modUtilities.MyHostType = modUtilities.ReturnType.PARENT;
        }

        public bool get_IsEmpty(PayrollTaxReturn PayrollTaxReturn)
        {
            bool value;
            try
            {
                // Any failure is logged and the return is reported as empty, so an unreadable file
                // is treated as having no data.
                value = modUtilities.get_MyIsEmpty(PayrollTaxReturn.FileConnection, PayrollTaxReturn.EntityID);
            }
            catch (Exception ex)
            {
                // The exception is passed on whole, along with its message, stack trace and
                // source.
                GarmeVel.modUtilities.MyError(ex.Message, ex.StackTrace, ex.Source, ex);
                value = true;
            }

            return value;
        }

        public string Name
        {
            get
            {
                return modUtilities.MyName;
            }
        }

        public string NextExpirationDate
        {
            get
            {
                return modUtilities.MyNextExpirationDate;
            }
        }

        /// <summary>
        /// A new NavigationControl bound to the given return is created on every call rather than
        /// reused.
        /// </summary>
        public Control get_RelatedControl(PayrollTaxReturn PayrollTaxReturn)
        {
            NavControl = new NavigationControl(PayrollTaxReturn);

            return NavControl;
        }

        public void ReloadSettings()
        {
            My.MySettingsProperty.Settings.Reload();
        }

        public int RemainingDays
        {
            get
            {
                return modUtilities.MyRemainingDays;
            }
        }

        public string ReturnGroup
        {
            get
            {
                return modUtilities.MyReturnGroup;
            }
        }

        /// <summary>
        /// Fixed to Annual whatever the return holds.
        /// </summary>
        public InformativeType ReturnType
        {
            get
            {
                return InformativeType.Annual;
            }
        }

        /// <summary>
        /// Only the date strings are forwarded; the PayrollTaxReturn argument is not passed on.
        /// </summary>
        public bool TransferInformationToReturn(PayrollTaxReturn PayrollTaxReturn, string dateFrom, string dateTo)
        {
            return modUtilities.MyTransferInformationToReturn(dateFrom, dateTo);
        }

        public string Version
        {
            get
            {
                return modUtilities.MyVersion;
            }
        }

        public bool TransferFromReturn
        {
            get
            {
                return modUtilities.MyTransferFromReturn;
            }
        }

        public bool ConvertFromPreviousYear(PayrollTaxReturn PayrollTaxReturn, OleDbConnection PreviousConnnection, VALRENO.Utilities.ProgressBar ProgressIndicator)
        {
            // Only the previous-year connection is passed on; the current return is not used.
            return modUtilities.MyConvertFromPreviousYear(PreviousConnnection, ProgressIndicator);
        }

        /// <summary>
        /// Read from the shared module on each access, with no caching here.
        /// </summary>
        public int ActivationCode
        {
            get { return GarmeVel.modUtilities.MyActivationCode; }
        }


        #endregion

    }

}
