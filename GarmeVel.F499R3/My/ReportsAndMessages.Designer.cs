namespace GarmeVel.My.Resources {
    using System;
    
    
    /// <summary>
    ///   A strongly-typed resource class, for looking up localized strings, etc.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::System.Runtime.CompilerServices.CompilerGeneratedAttribute()]
    internal class ReportsAndMessages {
        
        private static global::System.Resources.ResourceManager resourceMan;
        
        private static global::System.Globalization.CultureInfo resourceCulture;
        
        internal ReportsAndMessages() {
        }
        
        /// <summary>
        ///   Returns the cached ResourceManager instance used by this class.
        /// </summary>
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if (object.ReferenceEquals(resourceMan, null)) {
                    global::System.Resources.ResourceManager temp = new global::System.Resources.ResourceManager("GarmeVel.My.Resources.ReportsAndMessages", typeof(ReportsAndMessages).Assembly);
                    resourceMan = temp;
                }
                return resourceMan;
            }
        }
        
        /// <summary>
        ///   Overrides the current thread's CurrentUICulture property for all
        ///   resource lookups using this strongly typed resource class.
        /// </summary>
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        internal static global::System.Globalization.CultureInfo Culture {
            get {
                return resourceCulture;
            }
            set {
                resourceCulture = value;
            }
        }
        
        internal static string parTaxYear {
            get {
                return ResourceManager.GetString("parTaxYear", resourceCulture);
            }
        }
        
        internal static string parValreno {
            get {
                return ResourceManager.GetString("parValreno", resourceCulture);
            }
        }
        
        internal static string parWatermark {
            get {
                return ResourceManager.GetString("parWatermark", resourceCulture);
            }
        }
        
        internal static string ReportEFiledSigned {
            get {
                return ResourceManager.GetString("ReportEFiledSigned", resourceCulture);
            }
        }
        
        internal static string ReportsTaxYear {
            get {
                return ResourceManager.GetString("ReportsTaxYear", resourceCulture);
            }
        }
        
        internal static string ReportWatermarkNoEF {
            get {
                return ResourceManager.GetString("ReportWatermarkNoEF", resourceCulture);
            }
        }
    }
}
