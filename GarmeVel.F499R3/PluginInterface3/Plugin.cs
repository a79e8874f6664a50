/*
 * Exposes the IEL plugin for form F499R3 to its host, forwarding name, version and host to shared
 * state in modUtilities. The host sits in MyHost3 there. No electronic file is produced here,
 * since both export methods return fixed values.
 */
using System;
using System.Windows.Forms;
using System.Data.OleDb;

namespace GarmeVel.PluginInterface3
{
    public class Plugin : IIELReturn
    {
        private NavigationControl NavControl;

        public void Dispose()
        {
        }

        public IPluginHost Host
        {
            get
            {
                return modUtilities.MyHost3;
            }
            set
            {
                modUtilities.MyHost3 = value;
            }
        }

        /// <summary>
        /// Sets the shared return kind to IEL, so whichever plugin initializes last decides the
        /// value modUtilities holds.
        /// </summary>
        public void Initialize()
        {
            GarmeVel.modUtilities.MyHostType = GarmeVel.modUtilities.ReturnType.IEL;
        }

        public string Name
        {
            get
            {
                return modUtilities.MyName;
            }
        }

        /// <summary>
        /// A new control is built on every call, replacing the previous NavControl.
        /// </summary>
        public Control get_RelatedControl(IELTaxReturn TaxReturn)
        {
            NavControl = new NavigationControl(TaxReturn);

            return NavControl;
        }

        public void ReloadSettings()
        {
            My.MySettingsProperty.Settings.Reload();
        }

        public IELReturnTypeEnum ReturnType
        {
            get
            {
                return IELReturnTypeEnum.F499R3;
            }
        }

        public string Version
        {
            get
            {
                return modUtilities.MyVersion;
            }
        }

        /// <param name="TaxReturn">TaxReturn Object</param>
        /// <returns>return a string of the electronic file content, if passing control is a blank string</returns>
        public string GetElectronicFileData(IELTaxReturn TaxReturn)
        {
            // Returns null, so callers get no electronic file content from this plugin.
            return null;  // no more IEL plugin
        }

        /// <summary>
        /// return true to include Form 4806-A
        /// </summary>
        /// <param name="TaxReturn"></param>
        /// <returns></returns>
        public bool GetElectronicFileData4806X(IELTaxReturn TaxReturn, ref bool F4806A, ref bool F4806B, ref bool F4806C, ref bool F4806D, ref string F4806Atxt, ref string F4806Btxt, ref string F4806Ctxt, ref string F4806Dtxt, ref string F4805txt)
        {
            // None of the ref arguments are assigned, so the caller's flags and texts come back
            // unchanged alongside true.
            return true;
        }
    }
}
