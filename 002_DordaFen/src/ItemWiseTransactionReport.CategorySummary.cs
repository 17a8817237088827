/*
 * Builds a per-category summary of this form's item-wise transaction grid inside the
 * SummariseItemWiseTransactions form, with one row per distinct value in column 18. The handler
 * first clears the summary grid. It then copies every row of this form's grid into it, column by
 * column, and drops each later row whose column 18 value already appeared earlier. Next it walks
 * the surviving rows through the binding source and replaces eight amount columns with totals
 * taken from all source rows that share that column 18 value. Both grids must share the same
 * column layout of at least 56 columns, because cells 0 to 55 are addressed only by index. Finally
 * it reveals the key and total columns, sorts by column 27 descending and sets the headings from
 * this form's voucher choice and date range.
 */
using System;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Runs on the UI thread against the default summary form instance. This form's grid,
        /// voucher combo and date pickers are only read; every change lands in the summary form's
        /// grid and labels.
        /// </summary>
        private void ByCategoryToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The summary form is shown and kept above other windows before its grid is rebuilt.
            // The default instance is reused on every click, so its grid may still hold rows from
            // an earlier run, which is why the clearing pass follows.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            // X is reused as the row index in every scan below, while J, R and i each serve one
            // loop only.
            int SelectedRowCount;
            int i;
            int X;
            int R;
            int J;
            // Conversion.Val("0") evaluates to 0.0, so this test only asks whether the summary
            // grid already has rows. An empty grid skips the removal pass entirely.
            if (!((My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount - Conversion.Val("0")) == 0.0))
            {
                // The count is taken once, before any removal starts. The +1 pairs with the strict
                // less-than test so the body runs exactly RowCount times: 4 rows give
                // SelectedRowCount 5, and J takes the values 1 to 4.
                SelectedRowCount = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (J = 1; J < SelectedRowCount; J++)
                {
                    // Each pass removes the item at the binding source's current position and then
                    // advances that position. The iteration count stays fixed even as rows
                    // disappear.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }
            // X covers index 0 through the last row of this form's grid. When that grid has no
            // rows, the bound is -1 and nothing is copied.
            var loopTo = TransactionsTBLDataGridView.RowCount - 1;
            for (X = 0; X <= loopTo; X++)
            {
                // AddNew appends a blank item to the binding source and makes it the current item.
                // The cell writes below target CurrentRow, so they depend on the summary grid's
                // current row following the binding source onto that new item.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                // Cells 0 to 55 are copied one statement per column, by matching index.
                // GetObjectValue hands back a copy when the value is a boxed value type, so the
                // two grids do not share one boxed instance.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[0].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[1].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[2].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[3].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[4].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[5].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[6].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[7].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[8].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[9].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[10].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[11].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[12].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[13].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[14].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[15].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[16].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[17].Value);
                // Column 18 is the grouping key that every comparison below relies on, both for
                // removing duplicates and for matching source rows to a summary row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[18].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[19].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[20].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[21].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[22].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[23].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[24].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[25].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[26].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[27].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[28].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[29].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[30].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[31].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[32].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[33].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[34].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[35].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[36].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[37].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[38].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[39].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[40].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[41].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[42].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[43].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[44].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[45].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[46].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[47].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[48].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[49].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[50].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[51].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[52].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[53].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[54].Value);
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[X].Cells[55].Value);
            }
            // Removes duplicates by column 18 and keeps the lowest-index row for each value. R
            // walks down from the last row, so removing row R never shifts rows 0 to R - 1, which
            // are the only rows still to be compared or visited.
            var loopTo1 = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            for (R = loopTo1; R >= 0; R -= 1)
            {
                var loopTo2 = R - 1;
                // X scans only the rows above R. For R = 0 the bound is -1, so row 0 is never
                // removed.
                for (X = loopTo2; X >= 0; X -= 1)
                {
                    // Uses VB object equality with binary text comparison (the false argument), so
                    // string keys that differ only in case count as separate categories. Example:
                    // keys A, B, A, C, B at indices 0 to 4 lose rows 4 and then 2, leaving A, B,
                    // C.
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[R].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[X].Cells[18].Value, false))
                    {
                        // Only the later duplicate is removed, so the surviving row keeps the
                        // copied values from the first source row of its category.
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(R);
                        // Leaving the inner loop is required, because after RemoveAt the index R
                        // no longer points to the row that was being compared.
                        break;
                    }
                }
            }

            // The row count is taken again after deduplication, with the same +1 and strict
            // less-than pairing. The loop below therefore visits each distinct category row once,
            // moving by binding source position from the first row.
            SelectedRowCount = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();

            // The counter i is never used as an index. The row being totalled is always the grid's
            // CurrentRow, which MoveNext advances at the end of each pass.
            for (i = 1; i < SelectedRowCount; i++)
            {
                // Each total starts as the string "0" and grows through Operators.AddObject. Under
                // VB rules, that call adds numerically when the cell holds a numeric type,
                // converting the string to Double, and concatenates when both operands are
                // strings. The result is turned back into a string after every step. Example: cell
                // values 100 and 50 give "0", then "100", then "150".
                string CostAmount = Conversions.ToString(0);
                var loopTo3 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo3; X++)
                {
                    // Scans this form's grid rather than the deduplicated copy, so rows removed
                    // from the summary still count toward their category's total. The work grows
                    // with categories times source rows, once for each totalled column.
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        CostAmount = Conversions.ToString(Operators.AddObject(CostAmount, TransactionsTBLDataGridView.Rows[X].Cells[27].Value));
                }

                // Replaces the value copied from the category's first row with the category total.
                // Columns that are not totalled keep the first row's values.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = CostAmount;
                // The same scan-and-sum pattern repeats for column 42. Each accumulator is reset
                // to "0" on every pass, so totals never carry over between columns or between
                // categories.
                string Qty = Conversions.ToString(0);
                var loopTo4 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo4; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        Qty = Conversions.ToString(Operators.AddObject(Qty, TransactionsTBLDataGridView.Rows[X].Cells[42].Value));
                }

                // Column 42 now holds the category sum, written back as a string like the other
                // totals.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = Qty;
                // Totals column 43 with the same key match against column 18.
                string Amount = Conversions.ToString(0);
                var loopTo5 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo5; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        Amount = Conversions.ToString(Operators.AddObject(Amount, TransactionsTBLDataGridView.Rows[X].Cells[43].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = Amount;
                // Totals column 44 by the same pattern.
                string Discount = Conversions.ToString(0);
                var loopTo6 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo6; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        Discount = Conversions.ToString(Operators.AddObject(Discount, TransactionsTBLDataGridView.Rows[X].Cells[44].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = Discount;
                // Totals column 45 by the same pattern.
                string Tax = Conversions.ToString(0);
                var loopTo7 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo7; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        Tax = Conversions.ToString(Operators.AddObject(Tax, TransactionsTBLDataGridView.Rows[X].Cells[45].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = Tax;
                // Totals column 46 by the same pattern, the last of the consecutive columns 42 to
                // 46.
                string LocalCess = Conversions.ToString(0);
                var loopTo8 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo8; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        LocalCess = Conversions.ToString(Operators.AddObject(LocalCess, TransactionsTBLDataGridView.Rows[X].Cells[46].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = LocalCess;
                // Columns 47 to 52 are left as copied from the first row. Totalling resumes at
                // column 53.
                string Free = Conversions.ToString(0);
                var loopTo9 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo9; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        Free = Conversions.ToString(Operators.AddObject(Free, TransactionsTBLDataGridView.Rows[X].Cells[53].Value));
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = Free;
                // Column 54 is the last total, and column 55 is likewise left as copied.
                string Charges = Conversions.ToString(0);
                var loopTo10 = TransactionsTBLDataGridView.RowCount - 1;
                for (X = 0; X <= loopTo10; X++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[X].Cells[18].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value, false))
                        Charges = Conversions.ToString(Operators.AddObject(Charges, TransactionsTBLDataGridView.Rows[X].Cells[54].Value));
                }

                // This write goes to CurrentRow, so it must come before MoveNext moves the
                // position on to the next category.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = Charges;

                // Advancing here is what links each pass of i to the next summary row. The order
                // visited is the grid order left by deduplication.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }
            // Layout changes run only after all totals are written. Column 18 takes the spare
            // width and, together with column 27, is made visible.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[18].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[18].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // The sort comes after the position-based totalling walk, so the rows are not
            // reordered while that walk is still stepping through them. Column 27 now holds the
            // string totals written above, and the largest sorts first.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], System.ComponentModel.ListSortDirection.Descending);
            // The heading joins the voucher type chosen on this form with a fixed suffix.
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Category Wise";
            // The subheading shows both date pickers' text exactly as displayed, in their current
            // format, joined by " To ".
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
