/*
 * Builds a grouped summary on the SummariseItemWiseTransactions form from the rows in this form's
 * transactions grid. The target grid is first emptied through its binding source. Each source
 * row's first 56 cells are then copied into new target rows. Later rows whose column 11 value
 * repeats an earlier one are dropped. For each remaining row, columns 27, 42 to 46, 53 and 54 are
 * totalled over all source rows that share its column 11 value. The source grid is only read, and
 * every write goes through the target grid's CurrentRow, so that row must follow its binding
 * source's position.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Only its displayed Text is used, placed after " To " in the summary subtitle.
        /// </summary>
        internal virtual DateTimePicker DateTimePicker2 { get; set; }
        /// <summary>
        /// Only its displayed Text is used, placed before " To " in the summary subtitle.
        /// </summary>
        internal virtual DateTimePicker DateTimePicker1 { get; set; }
        /// <summary>
        /// Its Text goes into the summary heading between "Summarized " and " User Wise".
        /// </summary>
        internal virtual ComboBox VoucherCmb { get; set; }
        internal virtual BindingSource TransactionsTBLBindingSource { get; set; }
        /// <summary>
        /// Source grid for the summary. It is read by row index and by cell indexes 0 through 55,
        /// so it needs at least 56 columns lined up by position with the target grid. Column 11 is
        /// the grouping key, and columns 27, 42 to 46, 53 and 54 hold the amounts that are added
        /// up.
        /// </summary>
        internal virtual DataGridView TransactionsTBLDataGridView { get; set; }

        /// <summary>
        /// Order matters: clear the target, copy, remove duplicates, total, and only then sort.
        /// Sorting reorders rows, and the totalling pass walks them by binding source position with
        /// MoveNext.
        /// </summary>
        private void ByUserSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The target form is shown before it is filled, and TopMost keeps it in front of this
            // form.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;

            int i;
            int n;
            int aa;

            // Emptying the target only runs when it has rows, so an empty target skips straight to
            // the copy.
            if (!(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount == 0))
            {
                // n is the row count plus one, so the loop below runs once per row counted here.
                // For example, 4 rows gives n = 5 and aa takes the values 1 to 4.
                n = Convert.ToInt32(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount.ToString()) + 1;
                // Removal starts from the first item in the binding source.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                aa = 1;
                for (aa = 1; aa < Convert.ToInt32(n); aa++)
                {
                    // RemoveCurrent deletes the item at the binding source's current position.
                    // MoveNext then shifts that position before the next pass.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            // One target row is added per source row, so the target ends up with the same row
            // count before duplicates are removed.
            for (int a = 0; a < TransactionsTBLDataGridView.RowCount; a++)
            {
                // AddNew appends a blank item and makes it current in the binding source. The
                // assignments below write into the target grid's CurrentRow, so they depend on
                // that grid moving its current row to the new item.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                // Cells are copied strictly by index, from 0 through 55, not by column name.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[a].Cells[0].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[a].Cells[1].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[a].Cells[2].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[a].Cells[3].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[a].Cells[4].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[a].Cells[5].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[a].Cells[6].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[a].Cells[7].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[a].Cells[8].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[a].Cells[9].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[a].Cells[10].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[a].Cells[11].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[a].Cells[12].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[a].Cells[13].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[a].Cells[14].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[a].Cells[15].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[a].Cells[16].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[a].Cells[17].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[a].Cells[18].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[a].Cells[19].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[a].Cells[20].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[a].Cells[21].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[a].Cells[22].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[a].Cells[23].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[a].Cells[24].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[a].Cells[25].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[a].Cells[26].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[a].Cells[27].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[a].Cells[28].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[a].Cells[29].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[a].Cells[30].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[a].Cells[31].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[a].Cells[32].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[a].Cells[33].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[a].Cells[34].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[a].Cells[35].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[a].Cells[36].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[a].Cells[37].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[a].Cells[38].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[a].Cells[39].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[a].Cells[40].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[a].Cells[41].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[a].Cells[42].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[a].Cells[43].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[a].Cells[44].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[a].Cells[45].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[a].Cells[46].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[a].Cells[47].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[a].Cells[48].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[a].Cells[49].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[a].Cells[50].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[a].Cells[51].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[a].Cells[52].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[a].Cells[53].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[a].Cells[54].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[a].Cells[55].Value;
            }

            // REMOVING DUPLICATE ROWS
            for (int l = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1; l >= 0; l--)
            {
                // For row l, the rows above it are scanned from nearest to farthest. The first
                // match removes l and stops the scan. So only the first occurrence of each column
                // 11 value survives. For example, keys A, B, A become A, B.
                for (int j = l - 1; j >= 0; j--)
                {
                    // The third argument false selects a binary comparison, not a text comparison,
                    // so keys that differ only in letter case count as different.
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[l].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[j].Cells[11].Value, false))
                    {
                        // The outer loop counts downward, so removing row l leaves the indexes of
                        // the rows still to be checked (all below l) unchanged.
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(l);
                        break;
                    }
                }
            }

            // i is the deduplicated row count plus one. The loop therefore visits each remaining
            // target row once, from the first, moving on with MoveNext at the end of each pass.
            i = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            for (int m = 1; m <= Convert.ToInt32(i) - 1; m++)
            {
                // Each running total starts as the text "0" and stays text between additions.
                string q1 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    // Every source row is matched against the key of the current target row, not
                    // just the row that was copied into it. This is how one target row collects
                    // the amounts of all source rows that share its key.
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        // AddObject follows late-bound VB addition. With a string total and a
                        // numeric cell, the string is converted to Double and added. For example,
                        // "0" plus 2 gives 2, stored as "2", and "2" plus 3 gives 5.
                        q1 = Conversions.ToString(Operators.AddObject(q1, TransactionsTBLDataGridView.Rows[w].Cells[27].Value));
                    }
                }

                // The group total replaces the single value copied from the first matching source
                // row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = q1;
                // The same full scan of the source grid repeats for column 42, with its own total
                // starting again at "0".
                string q2 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q2 = Conversions.ToString(Operators.AddObject(q2, TransactionsTBLDataGridView.Rows[w].Cells[42].Value));
                    }
                }

                // The column 42 total overwrites the copied value in the same way as column 27.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = q2;
                // Column 43 is totalled the same way, comparing keys again against the target's
                // current row.
                string q3 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q3 = Conversions.ToString(Operators.AddObject(q3, TransactionsTBLDataGridView.Rows[w].Cells[43].Value));
                    }
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = q3;
                // Column 44 is totalled the same way.
                string q4 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q4 = Conversions.ToString(Operators.AddObject(q4, TransactionsTBLDataGridView.Rows[w].Cells[44].Value));
                    }
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = q4;
                // Column 45 is totalled the same way.
                string q5 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q5 = Conversions.ToString(Operators.AddObject(q5, TransactionsTBLDataGridView.Rows[w].Cells[45].Value));
                    }
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = q5;
                // Column 46 is totalled the same way.
                string q6 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q6 = Conversions.ToString(Operators.AddObject(q6, TransactionsTBLDataGridView.Rows[w].Cells[46].Value));
                    }
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = q6;
                // Column 53 is totalled the same way. Columns 47 to 52 and 55 keep the values
                // copied from the first source row of the group.
                string q7 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q7 = Conversions.ToString(Operators.AddObject(q7, TransactionsTBLDataGridView.Rows[w].Cells[53].Value));
                    }
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = q7;
                // Column 54 is the last column totalled. Every pass of the outer loop makes eight
                // full scans of the source grid.
                string q8 = Conversions.ToString(0);
                for (int w = 0; w < TransactionsTBLDataGridView.RowCount; w++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[w].Cells[11].Value, My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value, false))
                    {
                        q8 = Conversions.ToString(Operators.AddObject(q8, TransactionsTBLDataGridView.Rows[w].Cells[54].Value));
                    }
                }

                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = q8;
                // Moving the binding source on makes the next pass read the next target row's key
                // through CurrentRow.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }

            // The key column is made visible and takes the remaining grid width, so each group's
            // label is shown.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[11].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[11].Visible = true;
            // Column 27 is made visible because the summary is ordered by it.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // Sorting comes last, after every total is written, so rows are ordered by their final
            // column 27 values, largest first. It also leaves the position-based MoveNext walk
            // above undisturbed.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27], System.ComponentModel.ListSortDirection.Descending);
            // The heading takes this form's VoucherCmb Text as it stands at the moment of the
            // click.
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " User Wise";
            // The subtitle joins the two date pickers' displayed Text with " To ", so it follows
            // their current display format.
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
