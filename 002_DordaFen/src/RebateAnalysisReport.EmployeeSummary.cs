/*
 * Builds an employee-wise summary of this report's transaction grid inside the
 * SummariseItemWiseTransactions form. The click handler empties that form's grid and copies every
 * row of the local TransactionsTBLDataGridView into it, cells 0 to 55. It then removes each row
 * whose column 9 value already appears in an earlier row. For each remaining row, it replaces
 * eight columns with totals taken over all local rows that share its column 9 value. The local
 * grid is only read, never changed; the summary grid is sorted on column 27 and given a heading
 * and date range.
 */
using System;
using System.ComponentModel;
using System.IO.Compression;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class RebateAnalysisReport
    {
        /// <summary>
        /// Both grids must have at least 56 columns in the same order, because cells are copied and
        /// summed by index; column 9 is the grouping key throughout.
        /// </summary>
        private void ByEmployeeSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            // TopMost keeps the summary form in front of this report while it is being filled and
            // afterwards.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;

            // Clearing is skipped when the summary grid is already empty; the integer row count is
            // compared against 0 as a Double.
            if (DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != Conversions.ToDouble("0"))
            {
                // The loop below runs RowCount times, e.g. 3 rows give deleteRow2 = 4 and passes T
                // = 1, 2, 3.
                int deleteRow2 = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                // Removal starts from the first position of the binding source, and each pass
                // removes the current item and then advances.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (int T = 1; T < Conversion.Val(deleteRow2); T++)
                {
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            // One new summary row is added per local row, so before de-duplication both grids have
            // the same row count.
            for (int i = 0; i <= TransactionsTBLDataGridView.RowCount - 1; i++)
            {
                // AddNew makes the added row current, which is why the copy below writes through
                // CurrentRow rather than by row index.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                for (int col = 0; col <= 55; col++)
                {
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[col].Value = TransactionsTBLDataGridView.Rows[i].Cells[col].Value;
                }
            }

            // Walking from the last row down means a removal never shifts rows that are still to
            // be visited; e.g. column 9 values A, B, A, C become A, B, C, keeping the first A.
            for (int i = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1; i >= 0; i--)
            {
                for (int k = i - 1; k >= 0; k--)
                {
                    // The false argument selects a binary comparison, so string keys that differ
                    // only in case count as different.
                    if (Operators.ConditionalCompareObjectEqual(
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[i].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[k].Cells[9].Value,
                            false))
                    {
                        DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(i);
                        break;
                    }
                }
            }

            // The loop below makes one pass per remaining summary row, i.e. once per distinct
            // column 9 value.
            int NoOfIngredients = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            // The summary grid's CurrentRow follows the binding source position, so starting at
            // the first item and calling MoveNext at the end of each pass visits every row in
            // order.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();

            for (int T = 1; T < Conversion.Val(NoOfIngredients); T++)
            {
                // Eight nearly identical per-column aggregations.
                string sumCol27 = Conversions.ToString(0);
                // Totals are taken over the local grid, not the summary grid, because duplicates
                // were removed from the summary grid only; e.g. two local rows with the same key
                // and column 27 values 10 and 5 give "0" + 10 = "10", then "10" + 5 = "15", using
                // Visual Basic late-bound addition.
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol27 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol27,
                                TransactionsTBLDataGridView.Rows[l2].Cells[27].Value));
                // This overwrites the value copied from the first matching row with the group
                // total, stored as a string.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = sumCol27;

                string sumCol42 = Conversions.ToString(0);
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol42 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol42,
                                TransactionsTBLDataGridView.Rows[l2].Cells[42].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = sumCol42;

                string sumCol43 = Conversions.ToString(0);
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol43 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol43,
                                TransactionsTBLDataGridView.Rows[l2].Cells[43].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = sumCol43;

                string sumCol44 = Conversions.ToString(0);
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol44 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol44,
                                TransactionsTBLDataGridView.Rows[l2].Cells[44].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = sumCol44;

                string sumCol45 = Conversions.ToString(0);
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol45 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol45,
                                TransactionsTBLDataGridView.Rows[l2].Cells[45].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = sumCol45;

                string sumCol46 = Conversions.ToString(0);
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol46 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol46,
                                TransactionsTBLDataGridView.Rows[l2].Cells[46].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = sumCol46;

                string sumCol53 = Conversions.ToString(0);
                for (int l2 = 0; l2 <= TransactionsTBLDataGridView.RowCount - 1; l2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[l2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol53 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol53,
                                TransactionsTBLDataGridView.Rows[l2].Cells[53].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = sumCol53;

                string sumCol54 = Conversions.ToString(0);
                // Same aggregation as the blocks above, for column 54, with a differently named
                // loop counter.
                for (int m2 = 0; m2 <= TransactionsTBLDataGridView.RowCount - 1; m2++)
                    if (Operators.ConditionalCompareObjectEqual(
                            TransactionsTBLDataGridView.Rows[m2].Cells[9].Value,
                            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value,
                            false))
                        sumCol54 = Conversions.ToString(
                            Microsoft.VisualBasic.CompilerServices.Operators.AddObject(
                                sumCol54,
                                TransactionsTBLDataGridView.Rows[m2].Cells[54].Value));
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = sumCol54;

                // Advancing here moves CurrentRow to the next row for the following pass; without
                // it, every pass would recompute the first row.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }

            // Summarized grid display [Column 9 Fill]
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[9].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            // Column 9 is shown and set to fill the spare grid width, so the grouping key is the
            // widest column.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[9].Visible = true;

            // Column 27 is shown because the grid is sorted on it next.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;

            // The descending sort on column 27 happens after all totals are written, so the rows
            // are ordered by the summed values as they are stored in the cells.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27],
                ListSortDirection.Descending);

            // The heading uses the voucher selection from this report, so the summary form shows
            // which voucher type was summarised.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text =
                "Summarized " + VoucherCmb.Text + " Employee Wise";
            // The sub-label shows the two date pickers' displayed text as a from-to range; it does
            // not filter any rows itself.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text =
                DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
