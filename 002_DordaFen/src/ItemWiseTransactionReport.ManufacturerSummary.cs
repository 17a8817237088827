/*
 * Builds a grouped summary of this report's grid on the SummariseItemWiseTransactions form, using
 * column 19 as the grouping key. The handler shows that form's default instance, empties its bound
 * list and copies every row of this grid into it. It then drops rows whose column 19 repeats an
 * earlier row, so each key keeps its first row. For each remaining row it replaces eight columns
 * with totals over all source rows sharing its key, then sorts by column 27 descending and sets
 * the headings. The target grid's current row, moved by its binding source, is the cursor every
 * step writes through.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Both grids are read by fixed column positions up to 55, so each must expose at least 56
        /// columns in the same order; a grid with fewer columns makes the Cells[...] indexer throw
        /// partway through a row.
        /// </summary>
        private void ByManufacturerSummarizedToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // Show is non-modal and returns at once, so the form is already on screen while the
            // rows below are filled in; TopMost keeps it above this report.
            My.MyProject.Forms.SummariseItemWiseTransactions.Show();
            My.MyProject.Forms.SummariseItemWiseTransactions.TopMost = true;
            // These are loop bounds and counters for the clearing pass and the totalling pass
            // below.
            int i, o, s, @as;

            // RowCount is compared with the double 0, so the clearing pass is skipped only when
            // the target grid shows no rows at all.
            if (My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount != Conversions.ToDouble("0"))
            {
                // Adding one and counting from 1 while below s gives exactly RowCount passes; for
                // 4 rows s is 5 and @as runs 1 to 4, with Conversion.Val turning s into a double
                // for the test.
                s = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
                for (@as = 1; @as < Conversion.Val(s); @as++)
                {
                    // RemoveCurrent deletes the item at the binding source's current position, and
                    // MoveNext then advances that position before the next pass.
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.RemoveCurrent();
                    My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
                }
            }

            int d;
            // cs is the last row index of this form's grid, so d visits every row from 0 to cs
            // inclusive; with no rows cs is -1 and the body never runs.
            int cs = TransactionsTBLDataGridView.RowCount - 1;
            for (d = 0; d <= cs; d++)
            {
                // AddNew appends a blank item and makes it the binding source's current item,
                // which the target grid's CurrentRow follows, so the assignments below land in the
                // new row rather than in whichever row was current before.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.AddNew();
                // Cells are copied one to one by index, 0 through 55, so the new row starts as an
                // exact copy of source row d before any totals replace some of its cells.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[0].Value = TransactionsTBLDataGridView.Rows[d].Cells[0].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[1].Value = TransactionsTBLDataGridView.Rows[d].Cells[1].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[2].Value = TransactionsTBLDataGridView.Rows[d].Cells[2].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[3].Value = TransactionsTBLDataGridView.Rows[d].Cells[3].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[4].Value = TransactionsTBLDataGridView.Rows[d].Cells[4].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[5].Value = TransactionsTBLDataGridView.Rows[d].Cells[5].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[6].Value = TransactionsTBLDataGridView.Rows[d].Cells[6].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[7].Value = TransactionsTBLDataGridView.Rows[d].Cells[7].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[8].Value = TransactionsTBLDataGridView.Rows[d].Cells[8].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[9].Value = TransactionsTBLDataGridView.Rows[d].Cells[9].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[10].Value = TransactionsTBLDataGridView.Rows[d].Cells[10].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[11].Value = TransactionsTBLDataGridView.Rows[d].Cells[11].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[12].Value = TransactionsTBLDataGridView.Rows[d].Cells[12].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[13].Value = TransactionsTBLDataGridView.Rows[d].Cells[13].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[14].Value = TransactionsTBLDataGridView.Rows[d].Cells[14].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[15].Value = TransactionsTBLDataGridView.Rows[d].Cells[15].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[16].Value = TransactionsTBLDataGridView.Rows[d].Cells[16].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[17].Value = TransactionsTBLDataGridView.Rows[d].Cells[17].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[18].Value = TransactionsTBLDataGridView.Rows[d].Cells[18].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value = TransactionsTBLDataGridView.Rows[d].Cells[19].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[20].Value = TransactionsTBLDataGridView.Rows[d].Cells[20].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[21].Value = TransactionsTBLDataGridView.Rows[d].Cells[21].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[22].Value = TransactionsTBLDataGridView.Rows[d].Cells[22].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[23].Value = TransactionsTBLDataGridView.Rows[d].Cells[23].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[24].Value = TransactionsTBLDataGridView.Rows[d].Cells[24].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[25].Value = TransactionsTBLDataGridView.Rows[d].Cells[25].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[26].Value = TransactionsTBLDataGridView.Rows[d].Cells[26].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = TransactionsTBLDataGridView.Rows[d].Cells[27].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[28].Value = TransactionsTBLDataGridView.Rows[d].Cells[28].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[29].Value = TransactionsTBLDataGridView.Rows[d].Cells[29].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[30].Value = TransactionsTBLDataGridView.Rows[d].Cells[30].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[31].Value = TransactionsTBLDataGridView.Rows[d].Cells[31].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[32].Value = TransactionsTBLDataGridView.Rows[d].Cells[32].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[33].Value = TransactionsTBLDataGridView.Rows[d].Cells[33].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[34].Value = TransactionsTBLDataGridView.Rows[d].Cells[34].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[35].Value = TransactionsTBLDataGridView.Rows[d].Cells[35].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[36].Value = TransactionsTBLDataGridView.Rows[d].Cells[36].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[37].Value = TransactionsTBLDataGridView.Rows[d].Cells[37].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[38].Value = TransactionsTBLDataGridView.Rows[d].Cells[38].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[39].Value = TransactionsTBLDataGridView.Rows[d].Cells[39].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[40].Value = TransactionsTBLDataGridView.Rows[d].Cells[40].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[41].Value = TransactionsTBLDataGridView.Rows[d].Cells[41].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = TransactionsTBLDataGridView.Rows[d].Cells[42].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = TransactionsTBLDataGridView.Rows[d].Cells[43].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = TransactionsTBLDataGridView.Rows[d].Cells[44].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = TransactionsTBLDataGridView.Rows[d].Cells[45].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = TransactionsTBLDataGridView.Rows[d].Cells[46].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[47].Value = TransactionsTBLDataGridView.Rows[d].Cells[47].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[48].Value = TransactionsTBLDataGridView.Rows[d].Cells[48].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[49].Value = TransactionsTBLDataGridView.Rows[d].Cells[49].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[50].Value = TransactionsTBLDataGridView.Rows[d].Cells[50].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[51].Value = TransactionsTBLDataGridView.Rows[d].Cells[51].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[52].Value = TransactionsTBLDataGridView.Rows[d].Cells[52].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = TransactionsTBLDataGridView.Rows[d].Cells[53].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = TransactionsTBLDataGridView.Rows[d].Cells[54].Value;
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[55].Value = TransactionsTBLDataGridView.Rows[d].Cells[55].Value;
            }

            // The scan starts from the last target row so that removing row ev never shifts the
            // indexes of rows still to be checked, which all lie below it.
            int @do = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.Count - 1;
            for (int ev = @do; ev >= 0; ev += -1)
            {
                // Each row is compared only with the rows above it, so a row is dropped when its
                // key already appears earlier and the first occurrence survives; row 0 has nothing
                // above it and is always kept.
                int fe = ev - 1;
                for (int ff = fe; ff >= 0; ff += -1)
                {
                    // The final false selects binary rather than text comparison, so keys
                    // differing only in letter case count as different; the values go through
                    // Visual Basic late-bound equality.
                    if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[ev].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows[ff].Cells[19].Value, false))
                    {
                        // Example: keys A, B, A, C, B in rows 0 to 4; row 4 matches row 1 and
                        // goes, row 3 finds no match, row 2 matches row 0 and goes, leaving A, B,
                        // C in their first positions.
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Rows.RemoveAt(ev);
                        // After RemoveAt, Rows[ev] no longer refers to the row being checked, so
                        // the inner scan must stop here and the outer loop moves on to ev - 1.
                        break;
                    }
                }
            }

            // As in the clearing pass, adding one gives one pass per remaining summary row;
            // MoveFirst puts the shared cursor on the first of them so pass o works on row o - 1.
            i = My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.RowCount + 1;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveFirst();
            for (o = 1; o < Conversion.Val(i); o++)
            {
                // Each total starts as the string "0" and goes through Visual Basic's late-bound
                // AddObject; with a numeric cell the string is turned into a number and added,
                // then back into a string, e.g. "0" + 5 gives "5", then "5" + 3 gives "8".
                string fh = Conversions.ToString(0);
                // The scan runs over every row of this form's grid, not the deduplicated target,
                // so each total covers all source rows sharing the current row's column 19 key,
                // including the row it was first copied from.
                int fp = TransactionsTBLDataGridView.RowCount - 1;
                for (int fq = 0; fq <= fp; fq++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[fq].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fh = Conversions.ToString(Operators.AddObject(fh, TransactionsTBLDataGridView.Rows[fq].Cells[27].Value));
                }
                // Writing the total over the copied value means the first row's own amount is
                // counted once, through the scan, not twice; e.g. source rows M1 5, M2 2, M1 3
                // leave column 27 as "8" for M1 and "2" for M2.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[27].Value = fh;

                // The same grouped sum is repeated for column 42 here and for 43, 44, 45 and 46
                // below; each accumulator restarts at "0", so totals never carry over between
                // columns or between summary rows.
                string fi = Conversions.ToString(0);
                int fs = TransactionsTBLDataGridView.RowCount - 1;
                for (int ft = 0; ft <= fs; ft++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[ft].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fi = Conversions.ToString(Operators.AddObject(fi, TransactionsTBLDataGridView.Rows[ft].Cells[42].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[42].Value = fi;

                string fj = Conversions.ToString(0);
                int fv = TransactionsTBLDataGridView.RowCount - 1;
                for (int fw = 0; fw <= fv; fw++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[fw].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fj = Conversions.ToString(Operators.AddObject(fj, TransactionsTBLDataGridView.Rows[fw].Cells[43].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[43].Value = fj;

                string fk = Conversions.ToString(0);
                int fy = TransactionsTBLDataGridView.RowCount - 1;
                for (int fz = 0; fz <= fy; fz++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[fz].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fk = Conversions.ToString(Operators.AddObject(fk, TransactionsTBLDataGridView.Rows[fz].Cells[44].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[44].Value = fk;

                string fl = Conversions.ToString(0);
                int gb = TransactionsTBLDataGridView.RowCount - 1;
                for (int gc = 0; gc <= gb; gc++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[gc].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fl = Conversions.ToString(Operators.AddObject(fl, TransactionsTBLDataGridView.Rows[gc].Cells[45].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[45].Value = fl;

                string fm = Conversions.ToString(0);
                int ge = TransactionsTBLDataGridView.RowCount - 1;
                for (int gf = 0; gf <= ge; gf++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[gf].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fm = Conversions.ToString(Operators.AddObject(fm, TransactionsTBLDataGridView.Rows[gf].Cells[46].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[46].Value = fm;

                // Columns 53 and 54 are summed the same way; every column from 0 to 55 not
                // totalled in this loop keeps the value copied from its group's first source row.
                string fn = Conversions.ToString(0);
                int gh = TransactionsTBLDataGridView.RowCount - 1;
                for (int gi = 0; gi <= gh; gi++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[gi].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fn = Conversions.ToString(Operators.AddObject(fn, TransactionsTBLDataGridView.Rows[gi].Cells[53].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[53].Value = fn;

                string fo = Conversions.ToString(0);
                int gk = TransactionsTBLDataGridView.RowCount - 1;
                for (int gl = 0; gl <= gk; gl++)
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionsTBLDataGridView.Rows[gl].Cells[19].Value,
                        My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[19].Value, false))
                        fo = Conversions.ToString(Operators.AddObject(fo, TransactionsTBLDataGridView.Rows[gl].Cells[54].Value));
                }
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.CurrentRow.Cells[54].Value = fo;

                // MoveNext advances the binding source, and with it CurrentRow, so the next pass
                // reads its key from and writes its totals to the next summary row.
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLBindingSource.MoveNext();
            }

            // Column 19 holds the group key and column 27 the first total, so these two are forced
            // visible; Fill lets the key column share the grid's remaining width.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[19].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[19].Visible = true;
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27].Visible = true;
            // Sorting comes only after every total is written, because the totalling loop walks
            // rows by binding-source position and an earlier sort would reorder them while it
            // walks.
            My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Sort(
                My.MyProject.Forms.SummariseItemWiseTransactions.TransactionsTBLDataGridView.Columns[27],
                System.ComponentModel.ListSortDirection.Descending);
            // The heading combines this form's VoucherCmb text with fixed wording, and the
            // subtitle joins the two date pickers' displayed text, so both reflect what this
            // report shows at the moment of the click.
            My.MyProject.Forms.SummariseItemWiseTransactions.HeadLbl.Text = "Summarized " + VoucherCmb.Text + " Manufacturer Wise";
            My.MyProject.Forms.SummariseItemWiseTransactions.SubLBL.Text = DateTimePicker1.Text + " To " + DateTimePicker2.Text;
        }
    }
}
