/*
 * Turns the first row of a named table into a one-row table. Columns whose Caption differs from
 * their name are spread into one single-character column per position. CreateDividedDS walks the
 * source columns in order and copies plain columns unchanged. It hands each coded column to
 * AddDivided, which formats the value and appends its position columns to the shared destination
 * table and row.
 */
using System;
using System.Data;
using System.Data.OleDb;

namespace GarmeVel
{
    /// <summary>
    /// Class that toerate datasets and divided field in individual positions
    /// </summary>
    public class DivideByFields
    {
        public DivideByFields()
        {
        }

        /// <summary>
        /// Only Rows[0] of the table is read, so the table needs at least one row, and the result
        /// holds exactly that one row.
        /// </summary>
        public DataTable CreateDividedDS(DataSet dsToDivide, string TableName)
        {
            DataRow DestinationRow;
            DataTable DestinationTable;

            DataRow sourceRow = dsToDivide.Tables[TableName].Rows[0];
            DestinationTable = new DataTable();
            DestinationRow = DestinationTable.NewRow();

            foreach (DataColumn column in dsToDivide.Tables[TableName].Columns)
            {
                // A Caption left equal to the ColumnName marks a column to copy unchanged.
                if (column.Caption == column.ColumnName)
                {
                    DestinationTable.Columns.Add(column.ColumnName, column.DataType);
                    DestinationRow[column.ColumnName] = sourceRow[column.ColumnName];
                }
                else
                {
                    AddDivided(column, ref DestinationTable, sourceRow, ref DestinationRow);
                }
            }
            // adds the row with the data
            DestinationTable.Rows.Add(DestinationRow);
            return DestinationTable;
        }

        private void AddDivided(DataColumn Col, ref DataTable newtable, DataRow row, ref DataRow newrow)
        {
            int length;
            // The Caption is a type letter followed by the width; for example, "d8" gives type d
            // and 8 positions.
            string type = Col.Caption.Substring(0, 1);
            length = Convert.ToInt32(Col.Caption.Substring(1));
            bool showdecimals = false;
            int decimalplace = 0;
            string entry = "";
            decimalplace = 0;
            entry = row[Col.ColumnName].ToString();

            switch (type)
            {
                case "i":
                    showdecimals = false;
                    break;

                case "d":
                    showdecimals = true;
                    break;

                case "s":
                    entry = entry.PadRight(length);
                    break;
            }

            if (type != "s")
            {
                // The invariant culture makes the separator searched for a dot. Example: d8 with
                // 12.5 gives 12 plus 50, padded left to "    1250". With i, 12.7 keeps only 12, so
                // the fraction is cut without rounding.
                entry = Convert.ToString(row[Col.ColumnName], System.Globalization.CultureInfo.InvariantCulture);
                decimalplace = entry.IndexOf(".");

                if (decimalplace > 0)
                {
                    string[] temp = entry.Split('.');
                    entry = temp[0];
                    if (showdecimals)
                    {
                        if (temp[1].Length > 2)
                            temp[1] = temp[1].Substring(0, 2);
                        entry = entry + (temp[1]).PadRight(2, '0');
                    }
                }
                else
                {
                    if (showdecimals)
                        entry = entry + "00";
                }
                entry = entry.PadLeft(length);
            }

            // Position i becomes column Name_i holding the i-th character. A value longer than the
            // width keeps only its leftmost characters, and any exception in a step is swallowed.
            for (int i = 1; i <= length; i++)
            {
                try
                {
                    newtable.Columns.Add(Col.ColumnName + "_" + i.ToString());
                    newrow[Col.ColumnName + "_" + i.ToString()] = entry.Substring(i - 1, 1);
                }
                catch (Exception) { }
            }
        }
    }
}
