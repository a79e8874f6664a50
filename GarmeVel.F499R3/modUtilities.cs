/*
 * Connects this form plugin to whichever of three host interfaces loaded it. MyHostType selects
 * the host: ANNUAL uses MyHost1, PARENT uses MyHost2, and any other value falls to MyHost3 with an
 * IELTaxReturn. The host type and the matching host field must be set before any member is called,
 * because each member reads the chosen host and casts the tax return object to the matching type.
 * Other members report fixed plugin facts, create or extend the form table in the return's
 * database, and derive an expiry date from the host's tax year.
 */
using System;
using System.Data.OleDb;
using System.Reflection;
using System.Windows.Forms;
using GarmeVel.PluginInterface3;
using Microsoft.VisualBasic;
using GarmeVel.PluginInterface2;
using GarmeVel.PluginInterface;
using GarmeVel.My;

namespace GarmeVel
{
	sealed class modUtilities
	{
		public enum ReturnType
		{
			ANNUAL,
			PARENT,
			IEL
		}

		/// <summary>
		/// Each member reads only the host field that matches MyHostType.
		/// </summary>
		public static PluginInterface2.IPluginHost MyHost1;
		public static PluginInterface.IPluginHost MyHost2;
		public static PluginInterface3.IPluginHost MyHost3;
		public static ReturnType MyHostType;

		// Gets the user container where the forms will be dropped
		public static Panel get_MyTaxReturnContainer(object TaxReturn)
		{
			// The TaxReturn object must be of the type that matches MyHostType, or the cast throws
			// InvalidCastException.
			if (MyHostType == ReturnType.ANNUAL) {
				var TR = (AnnualTaxReturn)TaxReturn;
				return MyHost1.get_TaxReturnContainer(TR);
			} else if (MyHostType == ReturnType.PARENT) {
				var TR = (PayrollTaxReturn)TaxReturn;
				return MyHost2.get_TaxReturnContainer(TR);
			} else {
				var TR = (IELTaxReturn)TaxReturn;
				return MyHost3.get_TaxReturnContainer(TR);
			}
		}

		public static string MyApplicationDataPath {
			get {
				if (MyHostType == ReturnType.ANNUAL) {
					return MyHost1.ApplicationDataPath;
				} else if (MyHostType == ReturnType.PARENT) {
					return MyHost2.ApplicationDataPath;
				} else {
					return MyHost3.ApplicationDataPath;
				}
			}
		}

		public static string MyApplicationPath {
			get {
				if (MyHostType == ReturnType.ANNUAL) {
					return MyHost1.ApplicationPath;
				} else if (MyHostType == ReturnType.PARENT) {
					return MyHost2.ApplicationPath;
				} else {
					return MyHost3.ApplicationPath;
				}
			}
		}

		public static bool MyIsDemo {
			get {
				if (MyHostType == ReturnType.ANNUAL) {
					return MyHost1.IsDemo;
				} else if (MyHostType == ReturnType.PARENT) {
					return MyHost2.IsDemo;
				} else {
					// The IEL branch returns false without asking MyHost3.
					return false;
				}
			}
		}

		public static string MyCurrentTaxYear {
			get {
				if (MyHostType == ReturnType.ANNUAL) {
					return MyHost1.CurrentTaxYear;
				} else if (MyHostType == ReturnType.PARENT) {
					return MyHost2.CurrentTaxYear;
				} else {
					return MyHost3.CurrentTaxYear;
				}
			}
		}

		/// <summary>
		/// Error paths in this plugin report here, and the exception is shown through the selected
		/// host's ErrorHandler.
		/// </summary>
		public static void MyErrorHandler(Exception ex)
		{
			if (MyHostType == ReturnType.ANNUAL) {
				MyHost1.ErrorHandler.Show ( ex);
			} else if (MyHostType == ReturnType.PARENT) {
				MyHost2.ErrorHandler.Show ( ex);
			} else {
				MyHost3.ErrorHandler.Show ( ex);
			}
		}

		/// <summary>
		/// Logs an error caught with its parts (message, stack, source) through the host's handler.
		/// </summary>
		public static void MyError(string Message, string StackTrace, string Source, Exception ex)
		{
			MyErrorHandler(ex);
		}

		public static void CloseAllOpenedForms(object TaxReturn)
		{
			if (MyHostType == ReturnType.ANNUAL) {
				var TR = (AnnualTaxReturn)TaxReturn;
				// Controls.Clear removes the form controls from the host container without
				// disposing them.
				MyHost1.get_TaxReturnContainer(TR).Controls.Clear();
			} else if (MyHostType == ReturnType.PARENT) {
				var TR = (PayrollTaxReturn)TaxReturn;
				MyHost2.get_TaxReturnContainer(TR).Controls.Clear();
			} else {
				var TR = (IELTaxReturn)TaxReturn;
				MyHost3.get_TaxReturnContainer(TR).Controls.Clear();
			}
		}

		public static void OpenaForm(object TaxReturn, UserControl frm)
		{
			// Fill docking makes the control take up the whole container once it is added.
			frm.Dock = DockStyle.Fill;
			frm.BringToFront();
			if (MyHostType == ReturnType.ANNUAL) {
				var TR = (AnnualTaxReturn)TaxReturn;
				MyHost1.get_TaxReturnContainer(TR).Controls.Add(frm);
			} else if (MyHostType == ReturnType.PARENT) {
				var TR = (PayrollTaxReturn)TaxReturn;
				MyHost2.get_TaxReturnContainer(TR).Controls.Add(frm);
			} else {
				var TR = (IELTaxReturn)TaxReturn;
				MyHost3.get_TaxReturnContainer(TR).Controls.Add(frm);
			}
		}

		/// <summary>
		/// Clears the host container the same way CloseAllOpenedForms does.
		/// </summary>
		public static void CloseOpenedForms(object TaxReturn)
		{
			if (MyHostType == ReturnType.ANNUAL) {
				var TR = (AnnualTaxReturn)TaxReturn;
				MyHost1.get_TaxReturnContainer(TR).Controls.Clear();
			} else if (MyHostType == ReturnType.PARENT) {
				var TR = (PayrollTaxReturn)TaxReturn;
				MyHost2.get_TaxReturnContainer(TR).Controls.Clear();
			} else {
				var TR = (IELTaxReturn)TaxReturn;
				MyHost3.get_TaxReturnContainer(TR).Controls.Clear();
			}
		}

		public static int MyActivationCode {
			get { return 64; }
		}

		public static bool MyCreateStructure(OleDbConnection Connection)
		{
			//'here we create the "standard" table for the form
			var Functions = new VALRENO.Utilities.Functions();
			var dsCommon = new dsClientData();

			string strSQL = "";

			var connectionManager = new VALRENO.Utilities.OledbDatabases(Connection);

			// The table script is built from the tblF499R3 schema of a fresh dsClientData, so the
			// table layout follows the dataset definition. A failed statement reports
			// connectionManager.returnedException and returns false.
			strSQL = Functions.GenerateTableScript(dsCommon.tblF499R3);
			if (!connectionManager.ExecuteSQLStatement(strSQL)) {
				MyErrorHandler(connectionManager.returnedException);
				return false;
			}

			return true;
		}

		// Name to show in the selection dialog for installed forms
		public static string MyDescription {
			get { return MySettingsProperty.Settings.FormDescription; }
		}

		public static bool MyFileConsistency(OleDbConnection Connection)
		{
			dsClientData gclsDataDictionary;

			var connectionManager = new VALRENO.Utilities.OledbDatabases(Connection);

			gclsDataDictionary = new dsClientData();

			// A file without F499R311 gets it added as a money column that defaults to 0, so
			// FillReturn can write that field. A file that already has the column is left as it
			// is, and the method returns true.
			if (!connectionManager.ColumnExists("F499R311", gclsDataDictionary.tblF499R3.TableName)) {
				if (!connectionManager.ExecuteSQLStatement("ALTER TABLE tblF499R3 ADD COLUMN F499R311 money DEFAULT 0")) {
					MyErrorHandler(connectionManager.returnedException);
					return false;
				}
			}

			return true;
		}

		// This function that return IsEempty for IEL, parent amounts are set in the parent.
		public static bool get_MyIsEmpty(OleDbConnection Connection, int EntityID)
		{
			bool returnValue = false;

			var tblF499R3 = new dsClientDataTableAdapters.tblF499R3TableAdapter();
			tblF499R3.Connection = Connection;

			try {
				// The count is cast directly to int. Any exception here is reported and leaves
				// returnValue false, so a failure reads as not empty.
				int intCount = (int)tblF499R3.QuarterCount(EntityID);

				// A count of zero rows for the entity means the form is empty.
				if (intCount == 0) {
					returnValue = true;
				} else {
					returnValue = false;
				}
			} catch (Exception ex) {
				MyErrorHandler(ex);
			}

			return returnValue;
		}

		// Name to show in the title bar of the Expert program. The name could be the name of the
		// form or a form bundle. Some form may have other forms populated but are sell as a bundle
		// or package e.g. QTR Max
		public static string MyName {
			get { return "F499 R-3"; }
		}

		public static string MyNextExpirationDate {
			get {
				DateTime lastDayOfTaxYear;
				// The deadline is January 31 after the host's tax year. Year "2011" becomes 2011 +
				// 1 = 2012 and then the string "1/31/2012". Because that string is parsed with the
				// current culture, a month-first date format is assumed.
				lastDayOfTaxYear = Convert.ToDateTime("1/31/" + (Convert.ToDouble(MyCurrentTaxYear) + 1));

				// The parsed deadline is midnight at the start of January 31, so from that moment
				// on "Previous Tax Year" is returned.
				if (DateTime.Compare(DateTime.Now, lastDayOfTaxYear) <= 0) {
					return lastDayOfTaxYear.ToShortDateString();
				} else {
					return "Previous Tax Year";
				}
			}
		}

		public static int MyRemainingDays {
			get {
				DateTime lastDayOfTaxYear;
				lastDayOfTaxYear = Convert.ToDateTime("1/31/" + (Convert.ToDouble(MyCurrentTaxYear) + 1));

				if (DateTime.Compare(DateTime.Now, lastDayOfTaxYear) <= 0) {
					// Counts whole days from now to the deadline with the Visual Basic DateDiff;
					// for example, midnight on January 21 gives 10. The checked cast throws
					// OverflowException if the count leaves the int range.
					return checked((int)DateAndTime.DateDiff(Microsoft.VisualBasic.DateInterval.Day, DateTime.Now, lastDayOfTaxYear, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1));
				} else {
					return 0;
				}
			}
		}

		// Name of the group the form belongs to
		public static string MyReturnGroup {
			get { return "DEPARTMENT OF THE TREASURY"; }
		}

		/// <summary>
		/// Returns true without reading or writing any data.
		/// </summary>
		public static bool MyTransferInformationToReturn(string dateFrom, string dateTo)
		{

			return true;
		}

		public static string MyVersion {
			// The version of this plugin assembly, formatted as dot-separated parts such as
			// 1.0.0.0.
			get { return Assembly.GetExecutingAssembly().GetName().Version.ToString(); }
		}

		public static bool MyTransferFromReturn {
			get { return false; }
		}

		/// <summary>
		/// Reports success without reading the previous-year connection or updating the progress
		/// indicator.
		/// </summary>
		public static bool MyConvertFromPreviousYear(OleDbConnection PreviousConnnection, VALRENO.Utilities.ProgressBar ProgressIndicator)
		{
			return true;
		}
	}
}
