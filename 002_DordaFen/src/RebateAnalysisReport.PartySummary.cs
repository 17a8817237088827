/*
 * Builds a party-wise summary of the rows in this form's transaction grid and shows it on the
 * SummariseItemWiseTransactions form. The menu handler first removes items from the target form's
 * binding source, then copies each source row's 56 cells across. It drops every later target row
 * whose cell 5 repeats an earlier one, and for each remaining row it totals eight columns over all
 * source rows that share that cell 5 value. The target grid is then sorted on column 27 in
 * descending order, and its headings are filled from this form's voucher combo box and date
 * pickers. All target access goes through the shared My.MyProject.Forms default instance, so that
 * form's grid, binding source and labels are state that both forms touch.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using QRCoder;
using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Drawing.Drawing2D;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using System.Resources;

namespace DordaFen
{
    /// <summary>
    /// Form whose transaction grid, voucher combo box and date pickers supply both the data and the
    /// heading text for the party summary.
    /// </summary>
    [DesignerGenerated]
    public class RebateAnalysisReport : Form
    {
        /// <summary>
        /// Its Text is placed after " To " in the summary sub-heading, so it acts as the second
        /// bound of the range shown.
        /// </summary>
        internal virtual DateTimePicker DateTimePicker2 { get; set; }

        /// <summary>
        /// Its Text opens the summary sub-heading, before " To ".
        /// </summary>
        internal virtual DateTimePicker DateTimePicker1 { get; set; }

        /// <summary>
        /// Binding source behind this form's own grid; the summary handler reads the grid's rows
        /// and cells rather than this source.
        /// </summary>
        internal virtual BindingSource TransactionsTBLBindingSource { get; set; }

        /// <summary>
        /// Source grid for the summary: rows are copied from it by position, cell 5 is the grouping
        /// key, and cells 27, 42 to 46, 53 and 54 are summed from it. Cells 0 to 55 are indexed
        /// directly, so every row needs at least 56 columns.
        /// </summary>
        internal virtual DataGridView TransactionsTBLDataGridView { get; set; }

        /// <summary>
        /// Its Text is inserted into the summary heading between "Summarized " and " Party Wise".
        /// </summary>
        internal virtual ComboBox VoucherCmb { get; set; }

        /// <summary>
        /// Handler for the party-summarized menu item: it fills the target grid, merges rows by
        /// cell 5, totals the group columns, then sorts and labels the result, in that order,
        /// because each step reads what the previous one wrote.
        /// </summary>
        private void ByPartySummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Show loads the default instance before any of its grid or binding source members are
            // used, and TopMost keeps the summary window in front of this one.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            // These counters are declared outside the checked blocks because the totals loop,
            // which sits between the two blocks, still reads summaryIndex and summaryLimit.
            int clearLimit;
            int summaryLimit;
            int clearIndex;
            int summaryIndex;
            // Integer arithmetic in this block throws OverflowException instead of wrapping
            // around.
            checked
            {
                // Conversion.Val("0") yields 0.0, so the removal pass runs only when the target
                // grid already holds rows, for example from an earlier run of this handler.
                if (My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != Conversion.Val("0"))
                {
                    // The limit is RowCount + 1 and the counter starts at 1, so the body runs
                    // exactly RowCount times; with 3 rows, clearIndex takes the values 1, 2 and 3.
                    clearLimit = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                    clearIndex = 1;
                    // The boxed limit is passed through Val, so the loop test compares doubles;
                    // for whole row counts this gives the same result as an integer comparison.
                    while ((double)clearIndex < Conversion.Val(RuntimeHelpers.GetObjectValue(clearLimit)))
                    {
                        // Each pass removes the item at the binding source's current position and
                        // then moves that position one step forward.
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                        clearIndex++;
                    }
                }
                // Copy pass over every source row: AddNew appends an item to the target binding
                // source and makes it the current item, so CurrentRow in the lines below refers to
                // the new row.
                int lastSourceRow = TransactionsTBLDataGridView.RowCount - 1;
                for (int j = 0; j <= lastSourceRow; j++)
                {
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                    // Cells are copied by index, not by column name, so both grids must list their
                    // columns in the same order for values to land in the matching column.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[0].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[1].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[2].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[3].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[4].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[5].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[6].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[7].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[8].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[9].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[10].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[11].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[12].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[13].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[14].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[15].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[16].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[17].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[18].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[19].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[20].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[21].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[22].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[23].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[24].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[25].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[26].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[27].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[28].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[29].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[30].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[31].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[32].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[33].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[34].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[35].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[36].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[37].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[38].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[39].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[40].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[41].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[42].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[43].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[44].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[45].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[46].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[47].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[48].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[49].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[50].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[51].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[52].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[53].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[54].Value);
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = RuntimeHelpers.GetObjectValue(TransactionsTBLDataGridView.Rows[j].Cells[55].Value);
                }
                // Duplicate removal: walking outerRow from the bottom up, a row is deleted as soon
                // as any row above it has an equal cell 5, so the first occurrence of each key
                // survives. Walking backwards means a removal only shifts rows that were already
                // visited. Example with keys A, B, A, C, B: row 4 (B) matches row 1 and is
                // removed, row 3 (C) stays, row 2 (A) matches row 0 and is removed, leaving A, B,
                // C.
                for (int outerRow = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1; outerRow >= 0; outerRow--)
                {
                    int firstInnerRow = outerRow - 1;
                    for (int k = firstInnerRow; k >= 0; k--)
                    {
                        // Passing false asks for a binary rather than a text comparison when both
                        // values are strings, so keys that differ only in letter case count as
                        // different parties.
                        if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[outerRow].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[k].Cells[5].Value, false))
                        {
                            // break ends the inner scan because this row is gone; outerRow then
                            // moves to the row above it, whose index the removal did not change.
                            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(outerRow);
                            break;
                        }
                    }
                }
                // Same RowCount + 1 counting as the removal loop, now over the merged rows; the
                // position starts at the first item so that MoveNext at the end of each pass
                // visits the summary rows in order.
                summaryLimit = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                summaryIndex = 1;
            }
            // One pass per summary row: the current row's cell 5 is the key, and totals are read
            // from the source grid rather than the target, because the target holds one copied row
            // per key whose own values are about to be overwritten.
            while ((double)summaryIndex < Conversion.Val(RuntimeHelpers.GetObjectValue(summaryLimit)))
            {
                // The running total starts as the string "0" and is turned back into a string
                // after each addition. AddObject follows late-bound Visual Basic rules: with a
                // numeric cell the string is converted to Double and added, so "0" + 10 gives 10,
                // then "10" + 2.5 gives 12.5, which is stored as "12.5".
                string total27 = Conversions.ToString(0);
                int lastRow27 = TransactionsTBLDataGridView.RowCount - 1;
                for (int l = 0; l <= lastRow27; l++)
                {
                    // This uses the same binary comparison as the duplicate removal, so each total
                    // gathers the source rows whose keys were merged into this summary row.
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[l].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total27 = Conversions.ToString(Operators.AddObject(total27, TransactionsTBLDataGridView.Rows[l].Cells[27].Value));
                    }
                }
                // Replaces the column 27 value copied from the key's first source row with the
                // total for the whole group.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = RuntimeHelpers.GetObjectValue(total27);
                // Columns 42, 43, 44, 45, 46, 53 and 54 repeat the same scan-and-overwrite
                // pattern, so each summary row scans every source row eight times.
                string total42 = Conversions.ToString(0);
                int lastRow42 = TransactionsTBLDataGridView.RowCount - 1;
                for (int m = 0; m <= lastRow42; m++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[m].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total42 = Conversions.ToString(Operators.AddObject(total42, TransactionsTBLDataGridView.Rows[m].Cells[42].Value));
                    }
                }
                // Group total for column 42 replaces the copied first-occurrence value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = RuntimeHelpers.GetObjectValue(total42);
                // Column 43 total, built the same way from a fresh "0" start so that earlier
                // totals do not carry over.
                string total43 = Conversions.ToString(0);
                int lastRow43 = TransactionsTBLDataGridView.RowCount - 1;
                for (int row43 = 0; row43 <= lastRow43; row43++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row43].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total43 = Conversions.ToString(Operators.AddObject(total43, TransactionsTBLDataGridView.Rows[row43].Cells[43].Value));
                    }
                }
                // Group total for column 43 replaces the copied value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = RuntimeHelpers.GetObjectValue(total43);
                // Column 44 total, again starting from "0" and summing only rows with a matching
                // key.
                string total44 = Conversions.ToString(0);
                int lastRow44 = TransactionsTBLDataGridView.RowCount - 1;
                for (int row44 = 0; row44 <= lastRow44; row44++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row44].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total44 = Conversions.ToString(Operators.AddObject(total44, TransactionsTBLDataGridView.Rows[row44].Cells[44].Value));
                    }
                }
                // Group total for column 44 replaces the copied value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = RuntimeHelpers.GetObjectValue(total44);
                // Column 45 total, same scan over all source rows.
                string total45 = Conversions.ToString(0);
                int lastRow45 = TransactionsTBLDataGridView.RowCount - 1;
                for (int row45 = 0; row45 <= lastRow45; row45++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row45].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total45 = Conversions.ToString(Operators.AddObject(total45, TransactionsTBLDataGridView.Rows[row45].Cells[45].Value));
                    }
                }
                // Group total for column 45 replaces the copied value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = RuntimeHelpers.GetObjectValue(total45);
                // Column 46 total, same scan over all source rows.
                string total46 = Conversions.ToString(0);
                int lastRow46 = TransactionsTBLDataGridView.RowCount - 1;
                for (int row46 = 0; row46 <= lastRow46; row46++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row46].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total46 = Conversions.ToString(Operators.AddObject(total46, TransactionsTBLDataGridView.Rows[row46].Cells[46].Value));
                    }
                }
                // Group total for column 46 replaces the copied value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = RuntimeHelpers.GetObjectValue(total46);
                // Column 53 total, same scan over all source rows.
                string total53 = Conversions.ToString(0);
                int lastRow53 = TransactionsTBLDataGridView.RowCount - 1;
                for (int row53 = 0; row53 <= lastRow53; row53++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row53].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total53 = Conversions.ToString(Operators.AddObject(total53, TransactionsTBLDataGridView.Rows[row53].Cells[53].Value));
                    }
                }
                // Group total for column 53 replaces the copied value.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = RuntimeHelpers.GetObjectValue(total53);
                // Column 54 total, the last of the eight summed columns.
                string total54 = Conversions.ToString(0);
                int lastRow54 = TransactionsTBLDataGridView.RowCount - 1;
                for (int row54 = 0; row54 <= lastRow54; row54++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[row54].Cells[5].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value, false))
                    {
                        total54 = Conversions.ToString(Operators.AddObject(total54, TransactionsTBLDataGridView.Rows[row54].Cells[54].Value));
                    }
                }
                // Group total for column 54 replaces the copied value, completing this summary
                // row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = RuntimeHelpers.GetObjectValue(total54);
                // Advancing the binding source moves the grid's current row, which is how the next
                // pass picks up the next key.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                // Checked explicitly because this loop sits outside the surrounding checked
                // blocks.
                summaryIndex = checked(summaryIndex + 1);
            }
        // Display setup runs only after every total has been written, so the sort below orders
        // rows by the group totals rather than by the copied first-row values.
        checked
        {
            // Column 5, the grouping key, fills the remaining grid width so the party value gets
            // the most room.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[5].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[5].Visible = true;
            // Column 27 is made visible next to the key so that each row shows the total the grid
            // is sorted by.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // Rows are reordered on column 27 in descending order, applied to the merged and
            // totalled rows.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], ListSortDirection.Descending);
            // The heading embeds the selected voucher text; with "Sales" it reads "Summarized
            // Sales Party Wise".
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Party Wise";
            // The sub-heading uses each date picker's displayed Text, so its format follows the
            // pickers' own format settings.
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
        }
    }
}
