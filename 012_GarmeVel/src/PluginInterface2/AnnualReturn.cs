using System;
using System.Data.OleDb;
using System.Windows.Forms;

namespace GarmeVel
{
    /// <summary>
    /// The annual host's tax return: the company file's connection and the entity it is for.
    /// </summary>
    public class AnnualTaxReturn
    {
        public OleDbConnection FileConnection { get; set; }
        public int EntityID { get; set; }
    }
}

namespace GarmeVel.PluginInterface2
{
    public enum AnnualType
    {
        P
    }

    /// <summary>
    /// Services the annual host gives its add-ins.
    /// </summary>
    public interface IPluginHost
    {
        delegate void OnEntitySelectedChangedEventHandler(AnnualTaxReturn AnnualTaxReturn);
        event OnEntitySelectedChangedEventHandler OnEntitySelectedChanged;

        Panel get_TaxReturnContainer(AnnualTaxReturn AnnualTaxReturn);
        string ApplicationPath { get; }
        string ApplicationDataPath { get; }
        string CurrentTaxYear { get; }
        bool IsDemo { get; }
        VALRENO.Utilities.ErrorHandler ErrorHandler { get; }
    }

    /// <summary>
    /// Contract of an annual return add-in.
    /// </summary>
    public interface AnnualReturn
    {
        IPluginHost Host { get; set; }
        void Initialize(bool IsAnnualReturn);
        void Dispose();
        void ReloadSettings();
        string Name { get; }
        string Description { get; }
        string Version { get; }
        string ReturnGroup { get; }
        int ActivationCode { get; }
        AnnualType ReturnType { get; }
        Control get_RelatedControl(AnnualTaxReturn AnnualTaxReturn);
        bool get_IsEmpty(AnnualTaxReturn AnnualTaxReturn);
        bool CreateStructure(AnnualTaxReturn AnnualTaxReturn);
        bool FileConsistency(AnnualTaxReturn AnnualTaxReturn);
    }
}
