/*
 * Builds a per-key summary of this form's transaction grid inside the
 * SummariseItemWiseTransactions form when the menu item is clicked. Rows are first copied across
 * cell by cell, and then every copy whose column 20 value repeats an earlier row's value is
 * removed. Each surviving row then has eight columns overwritten with totals. Each total is summed
 * over all rows of this form's grid that share its column 20 value. Last, the target grid is
 * sorted descending on column 27, and its heading labels are filled from this form's voucher combo
 * and two date pickers.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Runs in a fixed order: show the target form, remove existing rows, copy, deduplicate on
        /// column 20, total, then sort and label. Each stage reads the row layout left by the
        /// previous one. This form's own grid is only read. All writes go to the grid and binding
        /// source of SummariseItemWiseTransactions, reached each time through My.MyProject.Forms,
        /// so every reference in the method targets the same form object.
        /// </summary>
        private void ByRackSummarizedToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            // The local only serves the Show and TopMost calls. Later statements fetch the same
            // form again through the My.MyProject.Forms property instead of using this variable.
            var argClsItemWiseTransactionReport = (DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions);
            argClsItemWiseTransactionReport.Show();
            // TopMost keeps the summary window above other windows while its grid is being filled.
            argClsItemWiseTransactionReport.TopMost = true;

            int i;
            int j;
            if (!(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount == Conversion.Val(Conversions.ToDouble("0"))))
            {
                int x;
                // The loop below tests i < x starting from i = 1, so it runs RowCount times. For
                // example, with 3 rows x is 4, and i takes the values 1, 2 and 3. The count is
                // taken once here, before any removal.
                x = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                i = 1;
                while (i < Conversion.Val(x))
                {
                    // Each pass removes the binding source's current item and then advances its
                    // position by one.
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                    i += 1;
                }
            }

            int Y;
            Y = 0;
            // The copy bound is this form's row count, read once. Nothing in the loop adds rows to
            // this grid, so the bound stays valid for every pass.
            int loopTo = TransactionsTBLDataGridView.RowCount - 1;
            Y = 0;
            while (Y <= loopTo)
            {
                // AddNew appends an item to the target binding source and makes it current. The
                // cell writes below depend on CurrentRow being that new row, so this call must
                // come before them.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                // Cells 0 through 55 are copied by position, not by column name. This assumes both
                // grids have at least 56 columns in the same order. Adding, removing or reordering
                // a column in either grid shifts every value below.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[Y].Cells[0].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[Y].Cells[1].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[Y].Cells[2].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[Y].Cells[3].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[Y].Cells[4].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[Y].Cells[5].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[Y].Cells[6].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[Y].Cells[7].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[Y].Cells[8].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[Y].Cells[9].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[Y].Cells[10].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[Y].Cells[11].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[Y].Cells[12].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[Y].Cells[13].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[Y].Cells[14].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[Y].Cells[15].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[Y].Cells[16].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[Y].Cells[17].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[Y].Cells[18].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[Y].Cells[19].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[Y].Cells[20].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[Y].Cells[21].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[Y].Cells[22].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[Y].Cells[23].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[Y].Cells[24].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[Y].Cells[25].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[Y].Cells[26].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[Y].Cells[27].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[Y].Cells[28].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[Y].Cells[29].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[Y].Cells[30].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[Y].Cells[31].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[Y].Cells[32].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[Y].Cells[33].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[Y].Cells[34].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[Y].Cells[35].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[Y].Cells[36].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[Y].Cells[37].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[Y].Cells[38].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[Y].Cells[39].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[Y].Cells[40].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[Y].Cells[41].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[Y].Cells[42].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[Y].Cells[43].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[Y].Cells[44].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[Y].Cells[45].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[Y].Cells[46].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[Y].Cells[47].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[Y].Cells[48].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[Y].Cells[49].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[Y].Cells[50].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[Y].Cells[51].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[Y].Cells[52].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[Y].Cells[53].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[Y].Cells[54].Value;
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[Y].Cells[55].Value;
                Y += 1;
            }

            int K;
            int loopTo1;
            // K walks the target grid from its last row index down to 0. Removing row K never
            // shifts the rows below it, so the remaining indices stay valid without any
            // adjustment.
            K = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            while (K >= 0)
            {
                int J;
                J = K - 1;
                int loopTo2 = 0;
                // The inner loop scans only the rows above K, from K - 1 down to 0. For K = 0 it
                // does not run at all, so the first row is never removed.
                for (J = K - 1; J >= loopTo2; J += -1)
                {
                    // Passing false selects binary comparison, so string values in column 20 must
                    // match exactly, including case.
                    if (Operators.ConditionalCompareObjectEqual(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[K].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[J].Cells[20].Value, false))
                    {
                        // A row is dropped as soon as any earlier row has the same column 20
                        // value, which keeps only the first occurrence of each key. Example: keys
                        // A, B, A, C, B at rows 0 to 4. K = 4 matches row 1 and is removed, K = 3
                        // stays, K = 2 matches row 0 and is removed, and K = 1 stays. The result
                        // is A, B, C.
                        DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(K);
                        break;
                    }
                }

                // K is decremented whether or not a removal happened. The row now at index K - 1
                // was never affected by removing row K, so the scan continues correctly.
                K = K - 1;
            }

            // i now holds the surviving row count plus one. The loop below tests j < i starting
            // from j = 1, so it makes one pass per deduplicated row. For example, 3 unique keys
            // give i = 4 and passes j = 1, 2, 3.
            i = DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            // The binding source is reset to the first item so that CurrentRow walks the
            // deduplicated rows in order, with one MoveNext per pass.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            j = 1;
            while (j < Conversion.Val(i))
            {
                // Each total is kept in a string that starts at "0". Every addition goes through
                // Operators.AddObject, the Visual Basic late-bound + operator, and the result is
                // converted back to a string.
                string DamageRM;
                DamageRM = Conversions.ToString(0);
                int I;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                // The totals read from this form's grid, which still contains every transaction
                // row. The deduplicated target grid supplies only the key of the current row,
                // taken from column 20.
                for (I = 0; I <= loopTo1; I++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[I].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // When the cells hold numbers, adding "0" and 3 gives 3, stored as "3"; a
                        // further 4 gives "7". Rows whose column 20 value differs from the current
                        // row's key are skipped.
                        DamageRM = Conversions.ToString(Operators.AddObject(DamageRM, TransactionsTBLDataGridView.Rows[I].Cells[27].Value));
                    }
                }

                // The summed value replaces the single row's value that was copied into column 27
                // during the copy stage.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = DamageRM;
                string OpenRM;
                OpenRM = Conversions.ToString(0);
                int H;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (H = 0; H <= loopTo1; H++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[H].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Same pattern as the block above, applied to column 42. The loop bound is
                        // re-read from this form's grid, which does not change during these loops.
                        OpenRM = Conversions.ToString(Operators.AddObject(OpenRM, TransactionsTBLDataGridView.Rows[H].Cells[42].Value));
                    }
                }

                // The current row's column 42 now holds the total over all source rows with the
                // same key.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = OpenRM;
                string ClosingRM;
                ClosingRM = Conversions.ToString(0);
                int G;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (G = 0; G <= loopTo1; G++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[G].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Column 43 is summed by the same key match and string accumulation used
                        // for the columns above.
                        ClosingRM = Conversions.ToString(Operators.AddObject(ClosingRM, TransactionsTBLDataGridView.Rows[G].Cells[43].Value));
                    }
                }

                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = ClosingRM;
                string TransferIn;
                TransferIn = Conversions.ToString(0);
                int F;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (F = 0; F <= loopTo1; F++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[F].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Column 44 is summed in the same way over this form's full row set.
                        TransferIn = Conversions.ToString(Operators.AddObject(TransferIn, TransactionsTBLDataGridView.Rows[F].Cells[44].Value));
                    }
                }

                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransferIn;
                string Transferout;
                Transferout = Conversions.ToString(0);
                int E;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (E = 0; E <= loopTo1; E++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[E].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Column 45 follows the same key match. Its total is written back to the
                        // current row directly after the loop.
                        Transferout = Conversions.ToString(Operators.AddObject(Transferout, TransactionsTBLDataGridView.Rows[E].Cells[45].Value));
                    }
                }

                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = Transferout;
                string DisPatchedQty;
                DisPatchedQty = Conversions.ToString(0);
                int D;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (D = 0; D <= loopTo1; D++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[D].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Column 46 is totalled in the same way as the columns above.
                        DisPatchedQty = Conversions.ToString(Operators.AddObject(DisPatchedQty, TransactionsTBLDataGridView.Rows[D].Cells[46].Value));
                    }
                }

                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = DisPatchedQty;
                string Diff;
                Diff = Conversions.ToString(0);
                int C;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (C = 0; C <= loopTo1; C++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[C].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Column 53 is summed by the same key match. Its result replaces the
                        // copied value in the current row.
                        Diff = Conversions.ToString(Operators.AddObject(Diff, TransactionsTBLDataGridView.Rows[C].Cells[53].Value));
                    }
                }

                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = Diff;
                string Avg;
                Avg = Conversions.ToString(0);
                int B;
                loopTo1 = TransactionsTBLDataGridView.RowCount - 1;
                for (B = 0; B <= loopTo1; B++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[B].Cells[20].Value, DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value, false))
                    {
                        // Column 54 is handled like the other seven columns: its values are added
                        // up and the sum is written back, with no division applied.
                        Avg = Conversions.ToString(Operators.AddObject(Avg, TransactionsTBLDataGridView.Rows[B].Cells[54].Value));
                    }
                }

                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = Avg;
                // Advancing the binding source moves the target grid's CurrentRow to the next
                // surviving row. The next pass therefore totals against that row's key and writes
                // into that row.
                DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                j += 1;
            }

            // Column 20, the grouping key, is set to fill the remaining width and is made visible.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[20].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[20].Visible = true;
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // Sorting happens only after every total has been written. The MoveNext traversal
            // above therefore ran over the rows in their deduplicated order, with the first
            // occurrence of each key kept.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            // The heading combines the text of this form's VoucherCmb with the words "Summarized"
            // and "Rack Wise".
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Rack Wise";
            // The subtitle joins the displayed text of the two date pickers with " To ", exactly
            // as the pickers show it.
            DordaFen.My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
