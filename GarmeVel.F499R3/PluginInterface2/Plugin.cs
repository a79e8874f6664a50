/*
 * Exposes the annual-return plugin to its host by forwarding almost every member to static values
 * and routines in modUtilities. As a result, the host and the return kind live in shared state
 * rather than in this object. The host is kept in MyHost1, apart from the slot the IEL plugin
 * uses.
 */
using System;
using VALRENO.Utilities;
using System.Windows.Forms;

namespace GarmeVel.PluginInterface2
{
    public class Plugin : AnnualReturn
    {
        private NavigationControl NavControl;

        public int ActivationCode
        {
            get { return GarmeVel.modUtilities.MyActivationCode; }
        }

        /// <summary>
        /// Structure creation and the consistency check both run against the return's
        /// FileConnection.
        /// </summary>
        public bool CreateStructure(GarmeVel.AnnualTaxReturn AnnualTaxReturn)
        {
            return modUtilities.MyCreateStructure(AnnualTaxReturn.FileConnection);
        }

        public string Description
        {
            get { return modUtilities.MyDescription; }
        }
        public void Dispose()
        {
        }

        public bool FileConsistency(GarmeVel.AnnualTaxReturn AnnualTaxReturn)
        {
            return modUtilities.MyFileConsistency(AnnualTaxReturn.FileConnection);
        }

        public IPluginHost Host
        {
            get
            {
                return modUtilities.MyHost1;
            }
            set
            {
                modUtilities.MyHost1 = value;
            }
        }

        /// <summary>
        /// Marks the shared return kind as annual; the IsAnnualReturn argument is not read.
        /// </summary>
        public void Initialize(bool IsAnnualReturn)
        {
            GarmeVel.modUtilities.MyHostType = GarmeVel.modUtilities.ReturnType.ANNUAL;
        }

        public bool get_IsEmpty(AnnualTaxReturn AnnualTaxReturn)
        {
            return GarmeVel.modUtilities.get_MyIsEmpty(AnnualTaxReturn.FileConnection, AnnualTaxReturn.EntityID);
        }

        public string Name
        {
            get { return GarmeVel.modUtilities.MyName; }
        }

        /// <summary>
        /// Each call builds a new NavigationControl for the given return and replaces the one held
        /// in NavControl.
        /// </summary>
        public Control get_RelatedControl(AnnualTaxReturn AnnualTaxReturn)
        {
            NavControl = new NavigationControl(AnnualTaxReturn);

            return NavControl;
        }

        public void ReloadSettings()
        {
            // Reloads the project's My.Settings values from storage, discarding unsaved changes
            // held in memory.
            My.MySettingsProperty.Settings.Reload();
        }

        public string ReturnGroup
        {
            get
            {
                return GarmeVel.modUtilities.MyReturnGroup;
            }
        }

        public AnnualType ReturnType
        {
            get { return AnnualType.P; }
        }

        public string Version
        {
            get
            {
                return modUtilities.MyVersion;
            }
        }
       
    }
}
