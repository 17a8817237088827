/*
 * Builds a grouped summary of the rows in this form's transactions grid and shows it on a second
 * form. The click handler first empties the summary grid and copies every source row into it,
 * cells 0 to 55. It then keeps only the first row for each distinct cell 21 value. For each kept
 * row it totals eight columns (27, 42–46, 53 and 54) over every source row that has the same cell
 * 21 value. The result is sorted by the column 27 total, largest first, and the headings are
 * filled from the combo box and the two date pickers. The source grid is only read; all writes go
 * to the summary form's binding source and grid.
 */
using System;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport
    {
        /// <summary>
        /// The four phases must run in this order: clear, copy, remove repeats, then total. The
        /// totals are written into the rows that survive the repeat removal, so running the totals
        /// earlier would leave them on rows that are later deleted.
        /// </summary>
        private void BySectionSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The summary form is shown before it is filled. TopMost keeps it above this form
            // while its grid is rebuilt.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            int I, J, K, L, M;
            // Val("0") is zero, so the clearing step is skipped when the summary grid already has
            // no rows.
            if (My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != (int)Conversion.Val("0"))
            {
                // L is one more than the row count, so the loop from M = 1 while M < L runs once
                // per row counted here. For example, 3 rows give L = 4, and M takes the values 1,
                // 2 and 3.
                L = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                // Starts at the first item. Each pass removes the current item and then advances
                // the position.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (M = 1; M < Conversion.Val(L); M++)
                {
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }
            J = 0;
            // The bound is fixed before the loop at the last row index of this form's grid. Every
            // source row, including any with a repeated cell 21 value, is copied.
            int iteratorObj = TransactionsTBLDataGridView.RowCount - 1;
            for (J = 0; J <= iteratorObj; J++)
            {
                // AddNew appends an item through the summary's binding source. The copy lines
                // below write into CurrentRow, so they depend on the new row becoming the grid's
                // current row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                // Cells are copied by position, from 0 to 55, so both grids need at least 56
                // columns in matching order.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[J].Cells[0].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[J].Cells[1].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[J].Cells[2].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[J].Cells[3].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[J].Cells[4].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[J].Cells[5].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[J].Cells[6].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[J].Cells[7].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[J].Cells[8].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[J].Cells[9].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[J].Cells[10].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[J].Cells[11].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[J].Cells[12].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[J].Cells[13].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[J].Cells[14].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[J].Cells[15].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[J].Cells[16].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[J].Cells[17].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[J].Cells[18].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[J].Cells[19].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[J].Cells[20].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[J].Cells[21].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[J].Cells[22].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[J].Cells[23].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[J].Cells[24].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[J].Cells[25].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[J].Cells[26].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[J].Cells[27].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[J].Cells[28].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[J].Cells[29].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[J].Cells[30].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[J].Cells[31].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[J].Cells[32].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[J].Cells[33].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[J].Cells[34].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[J].Cells[35].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[J].Cells[36].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[J].Cells[37].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[J].Cells[38].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[J].Cells[39].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[J].Cells[40].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[J].Cells[41].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[J].Cells[42].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[J].Cells[43].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[J].Cells[44].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[J].Cells[45].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[J].Cells[46].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[J].Cells[47].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[J].Cells[48].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[J].Cells[49].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[J].Cells[50].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[J].Cells[51].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[J].Cells[52].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[J].Cells[53].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[J].Cells[54].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[J].Cells[55].Value;
            }

            int iteratorObj2 = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            for (I = iteratorObj2; I >= 0; I += -1)
            {
                int iteratorObj4 = I - 1;
                for (J = iteratorObj4; J >= 0; J += -1)
                {
                    // The final false argument selects binary rather than text comparison. Two
                    // string keys that differ only in letter case therefore count as different
                    // groups.
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[I].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[J].Cells[21].Value, false))
                    {
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(I);
                        break;
                    }
                }
            }

            // K is one more than the rows left after repeat removal, so the loop makes one pass
            // per summary row. The binding source steps through them starting from the first.
            K = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            for (L = 1; L < Conversion.Val(K); L++)
            {
                // Each accumulator starts as the string "0" and is kept as a string between
                // additions.
                string A;
                A = Conversions.ToString(0);
                int iteratorObj6 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj6; J++)
                {
                    // Source rows are matched against the cell 21 value of the current summary
                    // row. The late-bound AddObject either adds numbers or joins strings,
                    // depending on the runtime type of the cell value. For example, with numeric
                    // cell values 5 and 3, "0" + 5 gives 5, and "5" + 3 gives 8, stored as "8".
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        A = Conversions.ToString(Operators.AddObject(A, TransactionsTBLDataGridView.Rows[J].Cells[27].Value));
                }
                // The total replaces the value that was copied from the group's first source row.
                // After this line, column 27 holds the sum for the whole group.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = A;
                // The blocks for columns 42, 43, 44, 45, 46, 53 and 54 repeat the same full scan
                // of the source grid. The work grows with summary rows × source rows × 8.
                string B;
                B = Conversions.ToString(0);
                int iteratorObj7 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj7; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        B = Conversions.ToString(Operators.AddObject(B, TransactionsTBLDataGridView.Rows[J].Cells[42].Value));
                }
                // Column 42 of the current summary row receives the group total, replacing the
                // first row's own value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = B;
                string C;
                C = Conversions.ToString(0);
                int iteratorObj8 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj8; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        C = Conversions.ToString(Operators.AddObject(C, TransactionsTBLDataGridView.Rows[J].Cells[43].Value));
                }
                // Column 43 is overwritten with the group total in the same way.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = C;
                string D;
                D = Conversions.ToString(0);
                int iteratorObj9 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj9; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        D = Conversions.ToString(Operators.AddObject(D, TransactionsTBLDataGridView.Rows[J].Cells[44].Value));
                }
                // Column 44 is overwritten with the group total in the same way.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = D;
                string E;
                E = Conversions.ToString(0);
                int iteratorObj10 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj10; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        E = Conversions.ToString(Operators.AddObject(E, TransactionsTBLDataGridView.Rows[J].Cells[45].Value));
                }
                // Column 45 is overwritten with the group total in the same way.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = E;
                string F;
                F = Conversions.ToString(0);
                int iteratorObj11 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj11; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        F = Conversions.ToString(Operators.AddObject(F, TransactionsTBLDataGridView.Rows[J].Cells[46].Value));
                }
                // Column 46 is overwritten with the group total in the same way.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = F;
                string G;
                G = Conversions.ToString(0);
                int iteratorObj12 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj12; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        G = Conversions.ToString(Operators.AddObject(G, TransactionsTBLDataGridView.Rows[J].Cells[53].Value));
                }
                // Column 53 is overwritten with the group total in the same way.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = G;
                string H;
                H = Conversions.ToString(0);
                int iteratorObj13 = TransactionsTBLDataGridView.RowCount - 1;
                for (J = 0; J <= iteratorObj13; J++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[J].Cells[21].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value, false))
                        H = Conversions.ToString(Operators.AddObject(H, TransactionsTBLDataGridView.Rows[J].Cells[54].Value));
                }
                // Column 54 is the last column totalled. Any other column keeps the value copied
                // from the first source row of the group.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = H;
                // Advancing the binding source moves CurrentRow to the next summary row for the
                // next pass. Without this step, every pass would recompute and rewrite the first
                // row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }
            // Column 21, the grouping key, is made visible and set to fill the spare width.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[21].AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[21].Visible = true;
            // Column 27 is made visible because the summary is sorted by it.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // Sorting happens only after all totals are written, so the order reflects the group
            // totals in column 27, largest first, rather than the values copied from single rows.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], System.ComponentModel.ListSortDirection.Descending);
            // The heading is built from this form's combo box text.
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Section Wise";
            // The subheading shows the range from the two date pickers as they are displayed,
            // joined by " To ".
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
