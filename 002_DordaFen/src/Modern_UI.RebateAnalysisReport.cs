/*
 * Builds a per-key summary from this form's transaction grid and shows it in the shared
 * SummariseItemWiseTransactions form when the menu item is clicked. The target grid is first
 * cleared, then filled with a copy of every source row. Rows with the same column-18 value are
 * then reduced to the first one. Each remaining row's columns 27, 42–46, 53 and 54 are replaced by
 * totals over all matching source rows. The target is finally sorted on column 27 and titled with
 * the voucher choice and the date range. The order of these stages matters, because each one reads
 * what the one before it left behind.
 */
namespace DordaFen {
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;
    using System.Data.SqlClient;
    using System.Data.OleDb;
    using System.ComponentModel.Design;
    using System.Security.Permissions;
    using System.Timers;
    using System.Media;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.PowerPacks;
    using Microsoft.VisualBasic.CompilerServices;
    using QRCoder;
    using System.Collections.Concurrent;


    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public partial class RebateAnalysisReport : System.Windows.Forms.Form {

        /// <summary>
        /// Works in four passes over the target form's grid: clear, copy, drop duplicate keys, then
        /// total. Both grids must have at least 56 columns, because cells 0 to 55 are addressed
        /// directly and any shorter grid throws.
        /// </summary>
        private void ByCategoryToolStripMenuItem_Click(object sender, System.EventArgs e)
        {
            // The My.Forms default instance is reused on later clicks, so it can still hold rows
            // from an earlier summary until the clearing step below removes them.
            SummariseItemWiseTransactions unnamed = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions;
            unnamed.Show();
            unnamed.TopMost = true;
            // The clearing block runs only when the target grid already has rows. The comparison
            // is made against the Double 0, with binary text comparison, so a count of zero skips
            // it.
            if (!Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(unnamed.TransactionsTBLDataGridView.RowCount, Conversions.ToDouble("0"), false)))
            {
                // Math.Round and Conversion.Val leave the count unchanged. For example, a RowCount
                // of 4 gives num = 5, and the loop below runs for i = 1 through 4, which is four
                // passes.
                int num = unchecked((int)Math.Round(unchecked((double)(Conversion.Val(unnamed.TransactionsTBLDataGridView.RowCount) + 1.0))));
                unnamed.TransactionsTBLBindingSource.MoveFirst();
                for (int i = 1; i < Conversion.Val(num); i = unchecked((int)Math.Round(unchecked((double)(i + 1)))))
                {
                    // The number of passes is fixed from the RowCount read before any removal.
                    // Each pass removes the binding source's current item and then advances its
                    // position.
                    unnamed.TransactionsTBLBindingSource.RemoveCurrent();
                    unnamed.TransactionsTBLBindingSource.MoveNext();
                }
            }
            // This uses this form's grid as the source; num2 is its last row index. A source with
            // zero rows gives -1, so no rows are copied.
            int num2 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
            for (int j = (int)0; j <= num2; j = unchecked((int)Math.Round(unchecked((double)(j + 1)))))
            {
                // AddNew makes the new item the binding source's current position, so the grid's
                // CurrentRow is the freshly added row that the 56 assignments below fill.
                unnamed.TransactionsTBLBindingSource.AddNew();
                // Every cell is copied by index from source row j into the same index of the new
                // target row. Column positions in the two grids must therefore line up.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[0].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[1].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[2].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[3].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[4].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[5].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[6].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[7].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[8].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[9].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[10].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[11].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[12].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[13].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[14].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[15].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[16].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[17].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[18].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[19].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[20].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[21].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[22].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[23].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[24].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[25].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[26].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[27].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[28].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[29].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[30].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[31].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[32].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[33].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[34].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[35].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[36].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[37].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[38].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[39].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[40].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[41].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[42].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[43].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[44].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[45].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[46].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[47].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[48].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[49].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[50].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[51].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[52].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[53].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[54].Value);
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[55].Value);
            }
            // With all rows copied, duplicates are removed by column 18 before any totals are
            // written. After this step each key has exactly one target row to receive its total.
            int num3 = checked(unnamed.TransactionsTBLDataGridView.Rows.Count - 1);
            // The outer loop walks from the last row upward. RemoveAt(j) only shifts rows above j,
            // so every index still to be visited (j-1 down to 0) stays valid.
            for (int j = num3; j >= 0; j -= 1)
            {
                // The inner loop compares row j with every earlier row. This means the earliest
                // occurrence of each key is the one kept.
                int num4 = unchecked((int)Math.Round(unchecked((double)(((double)j) - 1.0))));
                for (int k = num4; k >= 0; k -= 1)
                {
                    // The keys are compared with VB object equality and binary text comparison.
                    // For example, keys A, B, A, C, B become A, B, C: row 4 (B) matches row 1, row
                    // 2 (A) matches row 0, and both are removed.
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(unnamed.TransactionsTBLDataGridView.Rows[j].Cells[18].Value, unnamed.TransactionsTBLDataGridView.Rows[k].Cells[18].Value, false)))
                    {
                        // The break stops the inner search once row j is gone, so no further
                        // comparison reads a row that has been removed.
                        unnamed.TransactionsTBLDataGridView.Rows.RemoveAt(j);
                        break;
                    }
                }
            }
            // The loop count is taken from the de-duplicated target grid, so each unique key row
            // is visited once. The binding source is moved back to the first row so that
            // CurrentRow follows the visit order.
            int num5 = unchecked((int)Math.Round(unchecked((double)(((double)unnamed.TransactionsTBLDataGridView.RowCount) + 1.0))));
            unnamed.TransactionsTBLBindingSource.MoveFirst();
            for (int i = 1; i < Conversion.Val(num5); i = unchecked((int)Math.Round(unchecked((double)(i + 1)))))
            {
                // Each total starts as the text "0" and is kept as a string between additions.
                // With numeric cells, VB addition turns the text into a number, adds, and the
                // result is turned back to text: source values 5 and 3 give "5" and then "8".
                object str = Conversions.ToString(0);
                // Totals are read from the source grid, not the target. Only the source still
                // holds every row of the group, since the target's duplicates were removed above.
                int num6 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num6; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    // A source row adds to the total only when its column-18 key equals the key of
                    // the target's current row. The source row that was copied into this target
                    // row also matches, so its own value is counted once in the total.
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str), TransactionsTBLDataGridView.Rows[k].Cells[27].Value));
                }
                // The copied single-row value in column 27 is overwritten with the group total for
                // the key.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(str);
                // Columns 42, 43, 44, 45, 46, 53 and 54 each repeat the same scan and overwrite as
                // column 27. This costs one full pass of the source grid per column for every
                // target row.
                object str2 = Conversions.ToString(0);
                int num7 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num7; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str2 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str2), TransactionsTBLDataGridView.Rows[k].Cells[42].Value));
                }
                // The total for column 42 replaces the value copied from the first row of the
                // group.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(str2);
                object str3 = Conversions.ToString(0);
                int num8 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num8; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str3 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str3), TransactionsTBLDataGridView.Rows[k].Cells[43].Value));
                }
                // The total for column 43 is written back to the current target row.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(str3);
                object str4 = Conversions.ToString(0);
                int num9 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num9; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str4 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str4), TransactionsTBLDataGridView.Rows[k].Cells[44].Value));
                }
                // The total for column 44 is written back to the current target row.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(str4);
                object str5 = Conversions.ToString(0);
                int num10 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num10; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str5 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str5), TransactionsTBLDataGridView.Rows[k].Cells[45].Value));
                }
                // The total for column 45 is written back to the current target row.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(str5);
                object str6 = Conversions.ToString(0);
                int num11 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num11; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str6 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str6), TransactionsTBLDataGridView.Rows[k].Cells[46].Value));
                }
                // The total for column 46 is written back to the current target row.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(str6);
                object str7 = Conversions.ToString(0);
                int num12 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num12; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str7 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str7), TransactionsTBLDataGridView.Rows[k].Cells[53].Value));
                }
                // The total for column 53 is written back to the current target row.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(str7);
                object str8 = Conversions.ToString(0);
                int num13 = unchecked((int)Math.Round(unchecked((double)(((double)TransactionsTBLDataGridView.RowCount) - 1.0))));
                for (int k = (int)0; k <= num13; k = unchecked((int)Math.Round(unchecked((double)(k + 1)))))
                {
                    if (Conversions.ToBoolean(Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[k].Cells[18].Value, unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false)))
                        str8 = Conversions.ToString(Operators.AddObject(RuntimeHelpers.GetObjectValue(str8), TransactionsTBLDataGridView.Rows[k].Cells[54].Value));
                }
                // The total for column 54 is written back; this is the last column summed for this
                // key.
                unnamed.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(str8);
                // Advancing the binding source moves CurrentRow to the next unique key row for the
                // next iteration.
                unnamed.TransactionsTBLBindingSource.MoveNext();
            }
            // Column 18 and column 27 are made visible only after all data is in place. Column 18
            // fills the spare width.
            unnamed.TransactionsTBLDataGridView.Columns[18].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            unnamed.TransactionsTBLDataGridView.Columns[18].Visible = true;
            unnamed.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // The sort runs after the totals so that rows are ordered by their final column-27
            // totals, largest first, and not by the single-row values copied earlier.
            unnamed.TransactionsTBLDataGridView.Sort(unnamed.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            // The heading combines the voucher combo box's current text with fixed wording, and
            // the subheading shows the two date pickers' texts as a range.
            unnamed.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Category Wise";
            unnamed.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }

    }
}
