/*
 * Builds a party-wise summary of this report's transaction grid on the
 * SummariseItemWiseTransactions form when its menu item is clicked. The handler first empties the
 * summary form's binding source. It then copies every row of this form's grid into that binding
 * source cell by cell, and removes any later row that repeats an earlier row's column 5 value.
 * Finally it replaces eight numeric columns on each remaining row with totals taken from the
 * source grid over all rows that share that column 5 value. The summary grid's CurrentRow follows
 * its binding source position, so each pass depends on AddNew, MoveFirst and MoveNext to move that
 * row before cells are written.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    /// <summary>
    /// Report form whose grid holds the item-wise transaction rows the summary is built from; the
    /// handler below reads this form's grid, voucher box and date pickers but changes none of them.
    /// </summary>
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// End of the date range; its displayed text becomes the part after "To" in the summary's
        /// subtitle.
        /// </summary>
        internal virtual DateTimePicker DateTimePicker2 { get; set; }

        /// <summary>
        /// Start of the date range; its displayed text opens the summary's subtitle.
        /// </summary>
        internal virtual DateTimePicker DateTimePicker1 { get; set; }

        /// <summary>
        /// Its current text is placed in the summary heading, between "Summarized" and "Party
        /// Wise".
        /// </summary>
        internal virtual ComboBox VoucherCmb { get; set; }

        internal virtual BindingSource TransactionsTBLBindingSource { get; set; }

        /// <summary>
        /// Source of every row that is copied and every value that is summed; it is read by index
        /// and never modified here.
        /// </summary>
        internal virtual DataGridView TransactionsTBLDataGridView { get; set; }

        /// <summary>
        /// Runs four passes over the summary grid: clear, copy, remove repeated column 5 values,
        /// then total. They must stay in this order. The totalling pass reads the key from each
        /// remaining summary row and sums over the unchanged source grid, so it needs both the
        /// de-duplicated rows and the full source rows to exist.
        /// </summary>
        private void ByPartySummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Shows the default instance of the summary form that every later step writes to, and
            // sets TopMost so it stays in front of this report.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;

            // Clear All Records
            if ((My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) != Conversion.Val("0"))
            {
                // The removal loop below runs max - 1 times, which equals the row count found
                // here; for 4 rows max is 5 and j goes from 1 to 4.
                var max = (My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount) + 1;
                // Removal starts at the first item, and each pass removes whichever item is
                // current before stepping the position forward.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (int j = 1, loopTo = Conversions.ToInteger(Conversion.Val(max)) - 1; j <= loopTo; j++)
                {
                    // After RemoveCurrent the following item takes over the removed item's index
                    // and becomes current, and MoveNext then advances one item past it.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }
            // Copy The Records Grid To Another Grid
                for (int i = 0, loopTo1 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo1; i++)
                {
                    // AddNew appends a blank item and makes it the current one, so the grid's
                    // CurrentRow is that new row and the assignments below fill its columns 0 to
                    // 55 from source row i.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                    // GetObjectValue returns a boxed copy when the cell holds a value type, so the
                    // new cell gets its own value rather than the source cell's boxed object.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[0].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[1].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[2].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[3].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[4].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[5].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[6].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[7].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[8].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[9].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[10].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[11].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[12].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[13].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[14].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[15].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[16].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[17].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[18].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[19].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[20].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[21].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[22].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[23].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[24].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[25].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[26].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[27].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[28].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[29].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[30].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[31].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[32].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[33].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[34].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[35].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[36].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[37].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[38].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[39].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[40].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[41].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[42].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[43].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[44].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[45].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[46].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[47].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[48].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[49].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[50].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[51].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[52].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[53].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[54].Value);
                    // Column 55 is the last one copied; any target column past index 55 keeps
                    // whatever AddNew gave it.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[i].Cells[55].Value);
                }
            // De-duplication walks from the last row backward, so removing row i never shifts the
            // indexes of the lower rows still to be visited.
            var loopTo3 = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            for (int i = loopTo3; i >= 0; i -= 1)
            {
                var loopTo4 = i - 1;
                // Row i is compared only with earlier rows; the first match removes it and break
                // ends the inner scan, so the first row with each column 5 value survives. For
                // example, keys A, B, A, C, B: i=4 matches row 1 and is removed, i=3 finds no
                // match, i=2 matches row 0 and is removed, leaving A, B, C.
                for (int j = loopTo4; j >= 0; j -= 1)
                {
                    // The false argument selects binary comparison, so string keys that differ
                    // only in letter case count as different keys.
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[j].Cells[5].Value, false))
                    {
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(i);
                        break;
                    }
                }
            }

            // As in the clearing step, the loop runs once per summary row, here the de-duplicated
            // rows, and the binding source walks from the first item so CurrentRow reaches each
            // row in turn.
            int max1 = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            for (int l = 1, loopTo2 = Conversions.ToInteger(Conversion.Val(max1)) - 1; l <= loopTo2; l++)
            {
                // Each running total is a string that starts as "0". When a cell value is numeric,
                // AddObject converts that string to a number and adds the value, and the sum is
                // converted back to a string for the next row.
                string TT; string TaxableSum; string _TaxBrkUp; string GTBrkUp; string GTaxableBreakUp;
                string CalcDis; string PriceMultQty; string _GSTTotal;

                TT = Conversions.ToString(0);
                // Scans every source row, not just the rows kept in the summary, so the total also
                // counts rows that de-duplication removed. Example: source rows keyed X with
                // column 27 values 100 and 250 move TT from "0" to "100" to "350".
                for (int i = 0, loopTo6 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo6; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        TT = Conversions.ToString(Operators.AddObject(TT, TransactionsTBLDataGridView.Rows[i].Cells[27].Value));
                }
                // Replaces the value copied from the first matching row with the group total. The
                // sums read only the source grid, so a summary cell overwritten here never feeds a
                // later total.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TT;

                // Columns 42, 43, 44, 45, 46, 53 and 54 are totalled the same way, each in its own
                // full scan of the source grid, and each result replaces the copied value in the
                // current summary row.
                TaxableSum = Conversions.ToString(0);
                for (int i = 0, loopTo7 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo7; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        TaxableSum = Conversions.ToString(Operators.AddObject(TaxableSum, TransactionsTBLDataGridView.Rows[i].Cells[42].Value));
                }

                // The next column's total starts again from "0" so it doesn't carry over the sum
                // just written.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TaxableSum;
                _TaxBrkUp = Conversions.ToString(0);
                for (int i = 0, loopTo8 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo8; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        _TaxBrkUp = Conversions.ToString(Operators.AddObject(_TaxBrkUp, TransactionsTBLDataGridView.Rows[i].Cells[43].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = _TaxBrkUp;
                GTBrkUp = Conversions.ToString(0);
                for (int i = 0, loopTo9 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo9; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        GTBrkUp = Conversions.ToString(Operators.AddObject(GTBrkUp, TransactionsTBLDataGridView.Rows[i].Cells[44].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = GTBrkUp;
                GTaxableBreakUp = Conversions.ToString(0);
                for (int i = 0, loopTo10 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo10; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        GTaxableBreakUp = Conversions.ToString(Operators.AddObject(GTaxableBreakUp, TransactionsTBLDataGridView.Rows[i].Cells[45].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = GTaxableBreakUp;
                CalcDis = Conversions.ToString(0);
                for (int i = 0, loopTo11 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo11; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        CalcDis = Conversions.ToString(Operators.AddObject(CalcDis, TransactionsTBLDataGridView.Rows[i].Cells[46].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = CalcDis;
                PriceMultQty = Conversions.ToString(0);
                for (int i = 0, loopTo12 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo12; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        PriceMultQty = Conversions.ToString(Operators.AddObject(PriceMultQty, TransactionsTBLDataGridView.Rows[i].Cells[53].Value));
                }
                // Column 53 is summed separately from the other columns, using the same key match.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = PriceMultQty;
                _GSTTotal = Conversions.ToString(0);
                for (int i = 0, loopTo13 = TransactionsTBLDataGridView.RowCount - 1; i <= loopTo13; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[i].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                        _GSTTotal = Conversions.ToString(Operators.AddObject(_GSTTotal, TransactionsTBLDataGridView.Rows[i].Cells[54].Value));
                }
                // Column 54 is the last column totalled; the copied values in the other columns
                // stay as they were in each group's first source row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = _GSTTotal;
                // Advances to the next summary row; without this every total would be written into
                // the same row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();

            }

            // Column 5 takes up the remaining grid width and, together with column 27, is made
            // visible, so each key is shown next to its column 27 total.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[5].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;

            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[5].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;

            // Sorting runs only after the totalling loop has visited every row by position,
            // because sorting earlier would reorder rows while the binding source is still walking
            // through them.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            // The heading and subtitle come from this form's current control texts, not from the
            // copied rows, so they show whatever voucher and dates are selected at click time.
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Party Wise";
            // The subtitle uses the pickers' displayed text, so it follows their current date
            // format.
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
