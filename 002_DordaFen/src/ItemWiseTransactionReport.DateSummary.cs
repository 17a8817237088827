/*
 * Builds a per-key summary of this form's transaction grid in the SummariseItemWiseTransactions
 * form. The steps are to empty the summary grid, copy every source row into it cell by cell, drop
 * rows whose first-column value already appeared above, then overwrite eight columns of each
 * remaining row with totals taken from all source rows sharing that first-column value. Both forms
 * share state only through the My.MyProject.Forms default instance. The order of the steps
 * matters: the totals step reads the full, undeduplicated source grid and writes onto the
 * deduplicated summary rows, and sorting and labelling happen last.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Handles the "by date, summarized" menu item. The result is left in the summary form's
        /// grid and labels rather than returned, and its column indexes (0 to 55) assume both grids
        /// share one column layout.
        /// </summary>
        private void ByDateSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Showing the default instance and then setting TopMost keeps the summary window above
            // this form while it is being filled.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            // r walks source rows in the copy step, uy/rs drive the clearing loop, and mk/my drive
            // the totals loop; all are counters only.
            int r;
            int mk;
            int my;
            int uy;
            int rs;
            if (Conversion.Val((int)My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) != Conversions.ToDouble("0"))
            {
                // The loop below runs from 1 while below uy, so it makes exactly RowCount passes;
                // with 3 rows, rs takes 1, 2 and 3.
                uy = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                rs = 1;
                for (var loopTo = (int)Conversion.Val((int)uy); rs < loopTo; rs += 1)
                {
                    // Each pass removes the binding source's current item and then advances, so
                    // removal follows the binding source's position rather than a fixed row index.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            // The bound is inclusive, so every source row from 0 to RowCount - 1 is copied, and an
            // empty source grid adds nothing.
            var loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
            for (r = 0; r <= loopTo1; r++)
            {
                // AddNew makes the new item the binding source's current item, which is why the
                // following assignments can target CurrentRow instead of an index. Every one of
                // the 56 cells is copied positionally, so both grids need at least 56 columns in
                // the same order.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[r].Cells[0].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[r].Cells[1].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[r].Cells[2].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[r].Cells[3].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[r].Cells[4].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[r].Cells[5].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[r].Cells[6].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[r].Cells[7].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[r].Cells[8].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[r].Cells[9].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[r].Cells[10].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[r].Cells[11].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[r].Cells[12].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[r].Cells[13].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[r].Cells[14].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[r].Cells[15].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[r].Cells[16].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[r].Cells[17].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[r].Cells[18].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[r].Cells[19].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[r].Cells[20].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[r].Cells[21].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[r].Cells[22].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[r].Cells[23].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[r].Cells[24].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[r].Cells[25].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[r].Cells[26].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[r].Cells[27].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[r].Cells[28].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[r].Cells[29].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[r].Cells[30].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[r].Cells[31].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[r].Cells[32].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[r].Cells[33].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[r].Cells[34].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[r].Cells[35].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[r].Cells[36].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[r].Cells[37].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[r].Cells[38].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[r].Cells[39].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[r].Cells[40].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[r].Cells[41].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[r].Cells[42].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[r].Cells[43].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[r].Cells[44].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[r].Cells[45].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[r].Cells[46].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[r].Cells[47].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[r].Cells[48].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[r].Cells[49].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[r].Cells[50].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[r].Cells[51].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[r].Cells[52].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[r].Cells[53].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[r].Cells[54].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[r].Cells[55].Value;
            }

            // Removes duplicate keys by scanning from the last row upward and comparing each row's
            // column 0 with every row above it. The first occurrence of each key survives. For
            // example, keys [A, B, A, A] lose row 3 (matches row 2) and row 2 (matches row 0),
            // leaving [A, B].
            var loopTo2 = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            for (int s = loopTo2; s >= 0; s += -1)
            {
                var loopTo4 = s - 1;
                for (int a = loopTo4; a >= 0; a += -1)
                {
                    // The false argument selects binary rather than text comparison, so values
                    // differing only in letter case count as different keys.
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[s].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[a].Cells[0].Value, false))
                    {
                        // Removing row s only shifts rows below it, and those have already been
                        // checked. Going downward therefore never skips a row, and break stops
                        // comparing a row that no longer exists.
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(s);
                        break;
                    }
                }
            }

            // mk is one more than the deduplicated row count, so the loop visits each remaining
            // summary row once, stepping the binding source from the first row so that CurrentRow
            // is always the row being totaled.
            mk = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            my = 1;
            for (var loopTo6 = (int)Conversion.Val((int)mk); my < loopTo6; my += 1)
            {
                // Each block starts a running total at "0" and adds the chosen column from every
                // source row whose column 0 equals the current summary row's key. The total is
                // therefore taken over all source rows, not just the one row that survived
                // deduplication. Operators.AddObject follows VB + rules: with numeric cells the
                // string total is parsed and added, e.g. "0" + 5 gives "5", then + 2.5 gives
                // "7.5".
                string aze = Conversions.ToString(0);
                var loopTo7 = TransactionsTBLDataGridView.RowCount - 1;
                for (int z = 0; z <= loopTo7; z++)
                {
                    // Matching uses the same binary comparison as deduplication, so the totals
                    // group rows exactly the way the surviving keys were chosen.
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[z].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        aze = Conversions.ToString(Operators.AddObject(aze, TransactionsTBLDataGridView.Rows[z].Cells[27].Value));
                }

                // The total replaces the column 27 value that was copied from the first matching
                // source row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = aze;
                // Same per-key total as above, applied to column 42.
                string qpr = Conversions.ToString(0);
                var loopTo8 = TransactionsTBLDataGridView.RowCount - 1;
                for (int c = 0; c <= loopTo8; c++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[c].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        qpr = Conversions.ToString(Operators.AddObject(qpr, TransactionsTBLDataGridView.Rows[c].Cells[42].Value));
                }

                // Column 42 now holds the sum over all matching source rows.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = qpr;
                // Same per-key total, applied to column 43.
                string asdk = Conversions.ToString(0);
                var loopTo9 = TransactionsTBLDataGridView.RowCount - 1;
                for (int x = 0; x <= loopTo9; x++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[x].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        asdk = Conversions.ToString(Operators.AddObject(asdk, TransactionsTBLDataGridView.Rows[x].Cells[43].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = asdk;
                // Same per-key total, applied to column 44.
                string lk = Conversions.ToString(0);
                var loopTo10 = TransactionsTBLDataGridView.RowCount - 1;
                for (int ce = 0; ce <= loopTo10; ce++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[ce].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        lk = Conversions.ToString(Operators.AddObject(lk, TransactionsTBLDataGridView.Rows[ce].Cells[44].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = lk;
                // Same per-key total, applied to column 45.
                string lop = Conversions.ToString(0);
                var loopTo11 = TransactionsTBLDataGridView.RowCount - 1;
                for (int cdge = 0; cdge <= loopTo11; cdge++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[cdge].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        lop = Conversions.ToString(Operators.AddObject(lop, TransactionsTBLDataGridView.Rows[cdge].Cells[45].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = lop;
                // Same per-key total, applied to column 46.
                string hvjk = Conversions.ToString(0);
                var loopTo12 = TransactionsTBLDataGridView.RowCount - 1;
                for (int ghc = 0; ghc <= loopTo12; ghc++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[ghc].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        hvjk = Conversions.ToString(Operators.AddObject(hvjk, TransactionsTBLDataGridView.Rows[ghc].Cells[46].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = hvjk;
                // Same per-key total, applied to column 53; columns between 46 and 53 keep the
                // first matching row's copied values.
                string bvfg = Conversions.ToString(0);
                var loopTo13 = TransactionsTBLDataGridView.RowCount - 1;
                for (int gfh = 0; gfh <= loopTo13; gfh++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[gfh].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        bvfg = Conversions.ToString(Operators.AddObject(bvfg, TransactionsTBLDataGridView.Rows[gfh].Cells[53].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = bvfg;
                // Same per-key total, applied to column 54, the last summed column; column 55 and
                // the unsummed columns stay as copied.
                string prn = Conversions.ToString(0);
                var loopTo14 = TransactionsTBLDataGridView.RowCount - 1;
                for (int gh = 0; gh <= loopTo14; gh++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[gh].Cells[0].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value, false))
                        prn = Conversions.ToString(Operators.AddObject(prn, TransactionsTBLDataGridView.Rows[gh].Cells[54].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = prn;
                // Advancing the binding source moves CurrentRow to the next summary row for the
                // next pass.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }

            // Column 0, the grouping key, is shown; columns 12, 14, 15 and 27 are hidden, so the
            // column 27 total is computed but not displayed.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[0].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[12].Visible = false;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[14].Visible = false;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[15].Visible = false;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = false;
            // Sorting by the key comes only after the totals loop, because that loop walks rows by
            // binding-source position and a reorder mid-walk would change which row is current.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[0], ListSortDirection.Ascending);
            // The heading takes the voucher type from VoucherCmb, and the sub-heading shows the
            // range as the two date pickers' text joined by " To ".
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Date Wise";
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
