/*
 * Copies F499 R-3 totals from summary data into the tax return's stored tblF499R3 row. FillReturn
 * reads per-entity sums from tblSum499W2, while FillReturnIEL reads the qrySummary_F499R3 query,
 * which is filled without an entity filter. Both take the connection and entity from the tax
 * return object and make sure a tblForms record exists. They then load the form row, overwrite its
 * lines only when the summary counts at least one statement, and write it back with Update. Errors
 * go to modUtilities.MyErrorHandler and make the method return false.
 */
using GarmeVel.dsTransferToReturnTableAdapters;
using System;
using System.Data.OleDb;
using System.Linq;
using GarmeVel.My;

namespace GarmeVel
{
	sealed class modTransferToReturn
	{

		/// <summary>
		/// The EntityID argument is replaced by the return's own EntityID before use. The object's
		/// type must match modUtilities.MyHostType or the cast throws InvalidCastException. The
		/// method returns true even when nothing was copied.
		/// </summary>
		public static bool FillReturn(object theTaxReturn, int EntityID, string dateFrom, string dateTo)
		{
			OleDbConnection MyConnection;
			dsTransferToReturn MyData;

			dsClientData.tblF499R3Row theRow;

			GarmeVel.dsClientDataTableAdapters.tblF499R3TableAdapter TableAdapterF499R3;
			GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter TableAdapterForms;
			GarmeVel.dsTransferToReturnTableAdapters.tblSum499W2TableAdapter TableAdapterSumEM;
			dsTransferToReturn.tblSum499W2Row theSumEMRow;

			dsClientData.tblF499R3DataTable theTable;

			// ANNUAL maps to AnnualTaxReturn and PARENT to PayrollTaxReturn; any other host type
			// falls through to IELTaxReturn.
			if (modUtilities.MyHostType == modUtilities.ReturnType.ANNUAL) {
				var TR = (AnnualTaxReturn)theTaxReturn;
				MyConnection = TR.FileConnection;
				EntityID = TR.EntityID;
			} else if (modUtilities.MyHostType == modUtilities.ReturnType.PARENT) {
				var TR = (PayrollTaxReturn)theTaxReturn;
				MyConnection = TR.FileConnection;
				EntityID = TR.EntityID;
			} else {
				var TR = (IELTaxReturn)theTaxReturn;
				MyConnection = TR.FileConnection;
				EntityID = TR.EntityID;
			}

			MyData = new dsTransferToReturn();

			//'add the datatable, driving from the database
			theTable = new dsClientData.tblF499R3DataTable();

			TableAdapterSumEM = new GarmeVel.dsTransferToReturnTableAdapters.tblSum499W2TableAdapter();

			TableAdapterForms = new GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter();
			TableAdapterF499R3 = new GarmeVel.dsClientDataTableAdapters.tblF499R3TableAdapter();

			//' Details about any .NET database Connection objects are inside
			//' the database classes themselves.
			TableAdapterForms.Connection = MyConnection;
			// All three adapters share the return's FileConnection, so the reads and the later
			// Update go to the same database.
			TableAdapterF499R3.Connection = MyConnection;
			TableAdapterSumEM.Connection = MyConnection;

			try {
				//'open and display the table set up by the FillBy method.

				if (!TableAdapterForms.FormExists(EntityID).HasValue) {
				    // A null FormExists result means the entity has no tblForms record, so one is
				    // inserted before the form row is loaded.
				    TableAdapterForms.InsertForm(EntityID);
				}


				// Loads the entity's form row into theTable and its employee sums into MyData. A
				// failure in either reports the error and returns false before any value is
				// changed.
				TableAdapterF499R3.Fill(theTable, EntityID);
				TableAdapterSumEM.Fill(MyData.tblSum499W2, EntityID);

			} catch (Exception ex) {
 modUtilities.MyErrorHandler(ex);
				return false;
			}

			// Rows[0] needs the fill to have returned a row for this entity; on an empty table the
			// indexer throws IndexOutOfRangeException.
			theRow = (dsClientData.tblF499R3Row)theTable.Rows[0];

			////F499 W-2 info entered by user retrieved from table
			if (MyData.tblSum499W2.Rows.Count > 0) {
				theSumEMRow = (dsTransferToReturn.tblSum499W2Row)MyData.tblSum499W2.Rows[0];
				// With zero statements the stored row stays as loaded and nothing is written, yet
				// the method still returns true.
				if (theSumEMRow.TotalStatements > 0) {
					theRow.F499R301 = theSumEMRow.SumWages;
					theRow.F499R302 = theSumEMRow.SumCommissions;
					theRow.F499R303 = theSumEMRow.SumAllowances;
					theRow.F499R304 = theSumEMRow.SumTips;
					// F499R305 is the sum of F499R301 to F499R304: wages 1000, commissions 200,
					// allowances 50 and tips 30 give 1280.
					theRow.F499R305 = theSumEMRow.SumWages + theSumEMRow.SumCommissions + theSumEMRow.SumAllowances + theSumEMRow.SumTips;
					theRow.F499R306 = theSumEMRow.SumReimbursedExpenses;
					theRow.F499R307 = theSumEMRow.SumTaxWithheld;
					theRow.F499R308 = theSumEMRow.SumRetirementFund;
					theRow.F499R309 = theSumEMRow.SumContCODAPlans;
					theRow.F499R310 = theSumEMRow.SumSalActNO324;
					theRow.F499R311 = theSumEMRow.SumSaveDuplicate;
					theRow.F499R3NumberStatements = theSumEMRow.TotalStatements;

					//' maintain the database

					try {
						// Writes the modified row back through the adapter. An exception is
						// reported and the method returns false, so the copied values exist only
						// in theTable in memory.
						TableAdapterF499R3.Update(theTable);
					} catch (Exception ex) {
 modUtilities.MyErrorHandler(ex);
						return false;
					}

				}
			}
			return true;
		}

		/// <summary>
		/// Follows the same flow as FillReturn but always casts to IELTaxReturn, whatever
		/// MyHostType says. Its totals come from qrySummary_F499R3 rather than tblSum499W2.
		/// </summary>
		public static bool FillReturnIEL(object theTaxReturn, int EntityID, string dateFrom, string dateTo)
		{
			OleDbConnection MyConnection;
			dsTransferToReturn MyData;

			dsClientData.tblF499R3Row theRow;
			var TR = (IELTaxReturn)theTaxReturn;
			MyConnection = TR.FileConnection;
			EntityID = TR.EntityID;

			MyData = new dsTransferToReturn();


			//'add the datatable, driving from the database
			var theTable = new dsClientData.tblF499R3DataTable();

			GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter TableAdapterForms;
			GarmeVel.dsClientDataTableAdapters.tblF499R3TableAdapter TableAdapterF499R3;
			GarmeVel.dsTransferToReturnTableAdapters.qrySummary_F499R3TableAdapter TableAdapterSummaryW2Data;
			dsTransferToReturn.qrySummary_F499R3Row theSummaryRow;

			TableAdapterSummaryW2Data = new GarmeVel.dsTransferToReturnTableAdapters.qrySummary_F499R3TableAdapter();

			TableAdapterF499R3 = new GarmeVel.dsClientDataTableAdapters.tblF499R3TableAdapter();
			TableAdapterForms = new GarmeVel.dsClientDataTableAdapters.tblFormsTableAdapter();

			//' Details about any .NET database Connection objects are inside
			//' the database classes themselves.
			TableAdapterForms.Connection = MyConnection;
			TableAdapterF499R3.Connection = MyConnection;
			TableAdapterSummaryW2Data.Connection = MyConnection;

			try {
				//'open and display the table set up by the FillBy method.

				if (!TableAdapterForms.FormExists(EntityID).HasValue)
				    TableAdapterForms.InsertForm(EntityID);

				TableAdapterF499R3.Fill(theTable, EntityID);
				// This Fill takes no entity, so the copy uses whatever the query's first row
				// holds.
				TableAdapterSummaryW2Data.Fill(MyData.qrySummary_F499R3);

			} catch (Exception ex) {
 modUtilities.MyErrorHandler(ex);
				return false;
			}

			theRow = (dsClientData.tblF499R3Row)theTable.Rows[0];

			////F499 W-2 info entered by user retrieved from table 
			if (MyData.qrySummary_F499R3.Rows.Count > 0) {
				theSummaryRow = (dsTransferToReturn.qrySummary_F499R3Row)MyData.qrySummary_F499R3.Rows[0];

				if (theSummaryRow.TotalW2 > 0) {
					theRow.F499R301 = theSummaryRow.TotalWages;
					theRow.F499R302 = theSummaryRow.TotalCommissions;
					theRow.F499R303 = theSummaryRow.TotalAllowances;
					theRow.F499R304 = theSummaryRow.TotalTips;
					theRow.F499R305 = theSummaryRow.TotalWages + theSummaryRow.TotalCommissions + theSummaryRow.TotalAllowances + theSummaryRow.TotalTips;
					theRow.F499R306 = theSummaryRow.TotalReimbursedExpenses;
					theRow.F499R307 = theSummaryRow.TotalTaxWithheld;
					theRow.F499R308 = theSummaryRow.TotalRetirementFund;
					theRow.F499R309 = theSummaryRow.TotalContCODAPlans;
					theRow.F499R310 = theSummaryRow.TotalSalActNo324;
					theRow.F499R311 = theSummaryRow.TotalSaveDuplicate;
					// Math.Round turns TotalW2 into a whole count and rounds halves to even, so
					// 2.5 gives 2. The checked cast throws OverflowException if the value is
					// outside the int range.
					theRow.F499R3NumberStatements = checked((int)Math.Round(theSummaryRow.TotalW2));


					//' maintain the database

					try {
						TableAdapterF499R3.Update(theTable);
					} catch (Exception ex) {
 modUtilities.MyErrorHandler(ex);
						return false;
					}

				}
			}
			return true;
		}

	}
}
