using System;
using System.Diagnostics;
using System.Diagnostics.CodeAnalysis;
using Microsoft.VisualBasic.CompilerServices;
namespace GarmeVel.My
{
[System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
[System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0")]
internal sealed partial class MySettings : System.Configuration.ApplicationSettingsBase
{
		
	private static MySettings defaultInstance = (MySettings)(System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings()));
		
	public static MySettings Default {
		get {
			return defaultInstance;
		}
	}
		
	[global::System.Configuration.ApplicationScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.ConnectionString)]
	[global::System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\"C:\\Workspaces\\GarmeVel\\2011\\GarmeVel2011" +
	    "\\PAYMain\\PAY2011\\PAY2011\\Database\\PrevYear.mdb\"")]
	public string PrevYearConnectionString {
		get {
			return ((string)(this["PrevYearConnectionString"]));
		}
	}
		
	[global::System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\\Workspaces\\GarmeVel\\2011\\ExpertT" +
	    "axes2011\\PAYMain\\PAY2011\\PAY2011\\Database\\Default.mdb")]
	[global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.ConnectionString)]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.ApplicationScopedSettingAttribute()]
	public string ConnectionString {
		get {
			return ((string)(this["ConnectionString"]));
		}
	}
		
	[global::System.Configuration.ApplicationScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.SpecialSettingAttribute(global::System.Configuration.SpecialSetting.ConnectionString)]
	[global::System.Configuration.DefaultSettingValueAttribute(@"Provider=Microsoft.Jet.OLEDB.4.0;Data Source=ETData.mdb;Persist Security Info=False;Jet OLEDB:Database Password=<database-password>")]
	public string F499RConnectionString {
		get {
			return ((string)(this["F499RConnectionString"]));
		}
	}
		
	[global::System.Configuration.ApplicationScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Expert Warning!!!")]
	public string MsgBoxTitle {
		get {
			return ((string)(this["MsgBoxTitle"]));
		}
	}
		
	[global::System.Configuration.ApplicationScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("2011")]
	public string TaxYear {
		get {
			return ((string)(this["TaxYear"]));
		}
	}
		
	[global::System.Configuration.ApplicationScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("RECONCILIATION STATEMENT OF INCOME TAX WITHHELD")]
	public string FormDescription {
		get {
			return ((string)(this["FormDescription"]));
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("")]
	public string WatermarkPAY {
		get {
			return ((string)(this["WatermarkPAY"]));
		}
		set {
			this["WatermarkPAY"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("")]
	public string PreparerInfoLocationPAY {
		get {
			return ((string)(this["PreparerInfoLocationPAY"]));
		}
		set {
			this["PreparerInfoLocationPAY"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Round")]
	public string RoundBehaviorPAY {
		get {
			return ((string)(this["RoundBehaviorPAY"]));
		}
		set {
			this["RoundBehaviorPAY"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Navy")]
	public System.Drawing.Color DefaultHeaderBackgroundColor {
		get {
			object value = this["DefaultHeaderBackgroundColor"];
			return value == null ? default(System.Drawing.Color) : ((System.Drawing.Color)(value));
		}
		set {
			this["DefaultHeaderBackgroundColor"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("White")]
	public System.Drawing.Color DefaultHeaderForeColor {
		get {
			object value = this["DefaultHeaderForeColor"];
			return value == null ? default(System.Drawing.Color) : ((System.Drawing.Color)(value));
		}
		set {
			this["DefaultHeaderForeColor"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Arial, 9.75pt, style=Bold")]
	public System.Drawing.Font DefaultHeaderFont {
		get {
			return ((System.Drawing.Font)(this["DefaultHeaderFont"]));
		}
		set {
			this["DefaultHeaderFont"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Control")]
	public System.Drawing.Color DefaultBackgroundColor {
		get {
			object value = this["DefaultBackgroundColor"];
			return value == null ? default(System.Drawing.Color) : ((System.Drawing.Color)(value));
		}
		set {
			this["DefaultBackgroundColor"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Black")]
	public System.Drawing.Color DefaultForeColor {
		get {
			object value = this["DefaultForeColor"];
			return value == null ? default(System.Drawing.Color) : ((System.Drawing.Color)(value));
		}
		set {
			this["DefaultForeColor"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("Arial, 8.25pt, style=Bold")]
	public System.Drawing.Font DefaultFont {
		get {
			return ((System.Drawing.Font)(this["DefaultFont"]));
		}
		set {
			this["DefaultFont"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("False")]
	public bool UseWatermarkPAY {
		get {
			return Convert.ToBoolean(this["UseWatermarkPAY"]);
		}
		set {
			this["UseWatermarkPAY"] = value;
		}
	}
		
	[global::System.Configuration.UserScopedSettingAttribute()]
	[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
	[global::System.Configuration.DefaultSettingValueAttribute("False")]
	public bool PrintPreparerPAY {
		get {
			return Convert.ToBoolean(this["PrintPreparerPAY"]);
		}
		set {
			this["PrintPreparerPAY"] = value;
		}
	}
}
}

//============= End of Auto-Generated Class =============
