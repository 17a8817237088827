/*
 * Builds a trial balance in AccTBtblDataGridView from the ledger heads and ledger entries bound to
 * the form, rebuilding it from scratch on each button click. For each of eight groups in a fixed
 * order (opening, assets, liabilities, capital, direct and indirect expenses, direct and indirect
 * income), the handler writes a teal heading row. It then walks every ledger head whose group cell
 * matches that group. For each match it filters the entry binding source to that head, branch and
 * date range, and sums the visible debit and credit cells. It writes the net back onto the head
 * row and adds a trial-balance row with the amount placed by its sign. The steps share state
 * through the binding sources' current positions and the entry filter: each step moves or
 * refilters them, and the next step reads the grids they drive. A final TOTAL row sums both amount
 * columns; EscapeFilterValue quotes text values spliced into the filter.
 */
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class TrialBalanceFrm : Form
    {

        /// <summary>
        /// Click handler that produces the whole report in one pass. It reads
        /// LedgerHeadTblDataGridView for head name (cell 0), cell 1, Dr/Cr side (cell 3) and group
        /// (cell 4), and LedgerMainTBLDataGridView for entry debits (cell 12) and credits (cell
        /// 13). It fills AccTBtblDataGridView cells 2 to 5. As a side effect it overwrites cell 2
        /// of every matched head row with its computed net balance.
        /// </summary>
        private void TBBtn_Click(object sender, EventArgs e) // Handles TBBtn.Click
        {
            // Any exception thrown while building lands in the catch below, which removes the
            // partly built rows and shows the message instead of leaving a half report.
            try
            {

                // Clears the previous report by removing row 0 repeatedly, Rows.Count - 1 times,
                // so the last row stays in place; with 5 rows, k runs 0 to 3 and four rows go.
                var loopTo = Conversions.ToInteger(AccTBtblDataGridView.Rows.Count - 2);
                for (int k = 0; k <= loopTo; k++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                // Hides the grid column at index 6 before any rows are added, so the report shows
                // only the columns filled below.
                AccTBtblDataGridView.Columns[6].Visible = false;
                // AddNew appends an item to the trial-balance source, and every following write
                // goes to CurrentRow. The code therefore relies on the grid's current row moving
                // to the item just added; all later AddNew calls depend on this too.
                AccTBtblBindingSource.AddNew();
                // Column 2 is the description column: section headings, blank spacers, head names
                // and the final TOTAL label all go into this cell.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "OPENING";
                // Heading rows are marked by colouring only that row's DefaultCellStyle, so the
                // style does not spill onto the head rows added after it.
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                // The +1 with the strict < below gives exactly RowCount passes; with 10 head rows,
                // i runs 1 to 9... wait, 1 to 10, one pass per row.
                int n1 = LedgerHeadTblDataGridView.RowCount + 1;
                // Each group pass starts at the first head because the loop reads CurrentRow and
                // advances with MoveNext. Without MoveFirst it would start wherever the previous
                // pass left the position.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1; i < Conversion.Val(n1); i++)
                {
                    // Only heads whose group cell equals "Opening" are taken; the false argument
                    // makes it a binary, case-sensitive comparison, so "opening" would not match.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Opening", false))
                    {
                        // Narrows the entry grid to rows for this head's name and the chosen
                        // branch, with LedDate between the two date boxes inclusive. The sums that
                        // follow read the grid rows, so they see only what this filter leaves
                        // visible. Name and branch pass through EscapeFilterValue so a quote
                        // inside them cannot end the string literal.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        // The running debit total is carried as text. Each step adds a cell to it
                        // with Operators.AddObject using VB rules, then converts back; with
                        // numeric cells "0"+150 gives 150, stored as "150", then "150"+25.5 gives
                        // "175.5".
                        string t1 = Conversions.ToString(0);
                        // When the filter leaves no entries, RowCount - 1 is -1, the loop body
                        // never runs, and the total stays "0".
                        var loopTo1 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo1; j++)
                            t1 = Conversions.ToString(Operators.AddObject(t1, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t1;
                        // Same accumulation over cell 13, the credit amounts of the filtered
                        // entries.
                        string t2 = Conversions.ToString(0);
                        var loopTo2 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo2; j++)
                            t2 = Conversions.ToString(Operators.AddObject(t2, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t2;
                        // Net balance is debit minus credit, each parsed with Conversion.Val, and
                        // is written back onto the head row. For example, debits "1200" and
                        // credits "1500" give -300, so the head row now shows -300.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        // The sign is read from the text form of the stored balance rather than
                        // from the number: a leading "-" marks a credit balance.
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        // For a negative balance every "-" is stripped from the text, leaving the
                        // magnitude; "-300" becomes "300". A positive balance keeps its text
                        // unchanged.
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // A balance that compares equal to "0" adds no report row, so heads with
                        // no movement or fully offsetting entries are left out. For example,
                        // debits 500 and credits 500 give 0 and the head is skipped.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            // One report row per non-zero head. Cell 2 takes the head name from
                            // head cell 0, matching the name used in the filter above.
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            // Heads marked "Dr" copy head cell 1 into report cell 3 before the
                            // amount is placed. The comparison is case-sensitive, so only the
                            // exact text "Dr" matches.
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                // Placement follows the sign of the net balance, not the head's
                                // side. A negative balance goes to column 5 with column 4 set to
                                // "0"; a positive one goes to column 4 with column 5 set to "0".
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    // The amount written is the unsigned text, so a -300 balance
                                    // appears as "300" in column 5.
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            // Heads marked "Cr" are filled the same way, with the sign alone
                            // choosing the column. A head whose side cell is neither "Dr" nor "Cr"
                            // still gets its row, but with only the name in cell 2.
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    // MoveNext runs on every pass, matched or not; otherwise the loop would keep
                    // re-reading the same head row.
                    LedgerHeadTblBindingSource.MoveNext();
                }

                // An empty description row separates the previous group's rows from the next
                // heading.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Heading for the second group; from here each group repeats the opening pass with
                // a different match value in head cell 4.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "ASSETS";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                // Same pass count as the opening loop: i from 1 to RowCount inclusive, once per
                // head row.
                int n2 = LedgerHeadTblDataGridView.RowCount + 1;
                // Repositions to the first head, since the opening pass left the position at the
                // end of the list.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo3 = Conversions.ToInteger(n2 - 1); i <= loopTo3; i++)
                {
                    // Selects heads whose group cell is exactly "Assets".
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Assets", false))
                    {
                        // The entry filter is replaced, not combined, for each matched head. For
                        // example, a head named Bank's Loan becomes 'Bank''s Loan' inside the
                        // expression.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t3 = Conversions.ToString(0);
                        var loopTo4 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo4; j++)
                            t3 = Conversions.ToString(Operators.AddObject(t3, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t3;
                        string t4 = Conversions.ToString(0);
                        var loopTo5 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo5; j++)
                            t4 = Conversions.ToString(Operators.AddObject(t4, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t4;
                        // For example, an asset head with debits 8000 and credits 2500 nets to
                        // 5500. The text "5500" has no leading "-", so the amount lands in report
                        // column 4.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression1 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Zero-balance asset heads are skipped exactly as in the opening group.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    // A positive asset balance fills the debit column and writes
                                    // "0" in the credit column, so both amount cells are always
                                    // set for a placed row.
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row ending the assets section.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Liabilities heading, styled like the other headings by row-level colours.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "LIABILITIES";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n3 = LedgerHeadTblDataGridView.RowCount + 1;
                // Restart at the first head for the liabilities pass.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo6 = Conversions.ToInteger(n3 - 1); i <= loopTo6; i++)
                {
                    // Selects heads whose group cell is exactly "Liabilities".
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Liabilities", false))
                    {
                        // Filters entries for this liability head within the same branch and date
                        // range.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t5 = Conversions.ToString(0);
                        var loopTo7 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo7; j++)
                            t5 = Conversions.ToString(Operators.AddObject(t5, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t5;
                        string t6 = Conversions.ToString(0);
                        var loopTo8 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo8; j++)
                            t6 = Conversions.ToString(Operators.AddObject(t6, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t6;
                        // For example, a liability with debits 1000 and credits 4000 nets to
                        // -3000. Its text starts with "-", so "3000" goes to column 5 and column 4
                        // gets "0".
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression2 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Liability heads netting to zero produce no report row.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    // Negative balance for a Dr-marked liability head: magnitude
                                    // in the credit column.
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    // Negative balance for a Cr-marked liability head: the same
                                    // placement as the Dr branch.
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    // Advance to the next head regardless of match.
                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row ending the liabilities section.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Capital heading row.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "CAPITAL";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n4 = LedgerHeadTblDataGridView.RowCount + 1;
                // Restart at the first head for the capital pass.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo9 = Conversions.ToInteger(n4 - 1); i <= loopTo9; i++)
                {
                    // Selects heads whose group cell is exactly "Capital".
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Capital", false))
                    {
                        // Filters entries for this capital head within the branch and date range.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t7 = Conversions.ToString(0);
                        var loopTo10 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo10; j++)
                            t7 = Conversions.ToString(Operators.AddObject(t7, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t7;
                        string t8 = Conversions.ToString(0);
                        var loopTo11 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo11; j++)
                            t8 = Conversions.ToString(Operators.AddObject(t8, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t8;
                        // For example, capital with debits 0 and credits 20000 nets to -20000,
                        // giving "20000" in the credit column.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression3 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression3, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Zero-balance capital heads are left out.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row ending the capital section.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Direct expenses heading row.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT EXPENSES";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n5 = LedgerHeadTblDataGridView.RowCount + 1;
                // Restart at the first head for the direct expenses pass.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo12 = Conversions.ToInteger(n5 - 1); i <= loopTo12; i++)
                {
                    // Selects heads whose group cell is exactly "Direct Expenses", including the
                    // capital letters and the space.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Expenses", false))
                    {
                        // Filters entries for this expense head within the branch and date range.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t9 = Conversions.ToString(0);
                        var loopTo13 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo13; j++)
                            t9 = Conversions.ToString(Operators.AddObject(t9, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t9;
                        string t10 = Conversions.ToString(0);
                        var loopTo14 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo14; j++)
                            t10 = Conversions.ToString(Operators.AddObject(t10, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t10;
                        // For example, an expense with debits 750.5 and credits 0 nets to 750.5,
                        // which goes to column 4.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression4 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression4, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Direct expense heads with no net movement add no row.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row ending the direct expenses section.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Indirect expenses heading row.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT EXPENSES";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n6 = LedgerHeadTblDataGridView.RowCount + 1;
                // Restart at the first head for the indirect expenses pass.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo15 = Conversions.ToInteger(n6 - 1); i <= loopTo15; i++)
                {
                    // Selects heads whose group cell is exactly "Indirect Expenses".
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Expenses", false))
                    {
                        // Filters entries for this indirect expense head within the branch and
                        // date range.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t11 = Conversions.ToString(0);
                        var loopTo16 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo16; j++)
                            t11 = Conversions.ToString(Operators.AddObject(t11, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t11;
                        string t12 = Conversions.ToString(0);
                        var loopTo17 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo17; j++)
                            t12 = Conversions.ToString(Operators.AddObject(t12, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t12;
                        // The net is again debit minus credit; an expense with a refund exceeding
                        // its cost (debits 100, credits 150) gives -50, so "50" goes to the credit
                        // column.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression5 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression5, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Zero-balance indirect expense heads are skipped.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row ending the indirect expenses section.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Direct income heading row.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT INCOME";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n7 = LedgerHeadTblDataGridView.RowCount + 1;
                // Restart at the first head for the direct income pass.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo18 = Conversions.ToInteger(n7 - 1); i <= loopTo18; i++)
                {
                    // Selects heads whose group cell is exactly "Direct Income".
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Income", false))
                    {
                        // Filters entries for this income head within the branch and date range.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t13 = Conversions.ToString(0);
                        var loopTo19 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo19; j++)
                            t13 = Conversions.ToString(Operators.AddObject(t13, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t13;
                        string t14 = Conversions.ToString(0);
                        var loopTo20 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo20; j++)
                            t14 = Conversions.ToString(Operators.AddObject(t14, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t14;
                        // For example, income with debits 200 and credits 9200 nets to -9000,
                        // placed as "9000" in column 5.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression6 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression6, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Direct income heads with no net movement add no row.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row ending the direct income section.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Indirect income heading row, the last group.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT INCOME";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n8 = LedgerHeadTblDataGridView.RowCount + 1;
                // Restart at the first head for the final group pass.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo21 = Conversions.ToInteger(n8 - 1); i <= loopTo21; i++)
                {
                    // Selects heads whose group cell is exactly "Indirect Income".
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Income", false))
                    {
                        // Filters entries for this head within the branch and date range. After
                        // this pass the entry grid keeps the last filter set, the one for the
                        // final matched head.
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t15 = Conversions.ToString(0);
                        var loopTo22 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo22; j++)
                            t15 = Conversions.ToString(Operators.AddObject(t15, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t15;
                        string t16 = Conversions.ToString(0);
                        var loopTo23 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo23; j++)
                            t16 = Conversions.ToString(Operators.AddObject(t16, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t16;
                        // For example, indirect income with debits 0 and credits 320 nets to -320,
                        // giving "320" in the credit column.
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression7 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression7, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        // Zero-balance indirect income heads are skipped, so the section may
                        // contain only its heading.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Spacer row after the last group, added before the totals are summed.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                // Grand debit total over every report row, headings and spacers included,
                // accumulated as text with Operators.AddObject. Heading and spacer rows contribute
                // whatever their column 4 holds.
                string debitt = Conversions.ToString(0);
                var loopTo24 = Conversions.ToInteger(AccTBtblDataGridView.RowCount - 1);
                for (int k = 0; k <= loopTo24; k++)
                    debitt = Conversions.ToString(Operators.AddObject(debitt, AccTBtblDataGridView.Rows[k].Cells[4].Value));
                string tdebit = debitt;
                // Grand credit total over column 5 of every report row, built the same way.
                string creditt = Conversions.ToString(0);
                var loopTo25 = Conversions.ToInteger(AccTBtblDataGridView.RowCount - 1);
                for (int k = 0; k <= loopTo25; k++)
                    creditt = Conversions.ToString(Operators.AddObject(creditt, AccTBtblDataGridView.Rows[k].Cells[5].Value));
                string tcredit = creditt;
                // One more spacer keeps the TOTAL row apart from the last group.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // The TOTAL row holds the two sums parsed back with Conversion.Val as numbers,
                // unlike the head rows, whose amounts are stored as text.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "TOTAL";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(tdebit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(tcredit);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                // Leaves the head grid positioned on its first row once the report is built.
                LedgerHeadTblBindingSource.MoveFirst();
                // Restores the normal pointer at the end of a successful build.
                Cursor = Cursors.Default;
            }
            catch (Exception ex)
            {
                // Records the exception in the VB runtime's error state so Err reflects it while
                // the handler runs; the ClearProjectError call below resets that state.
                ProjectData.SetProjectError(ex);
                // Clears the partly built report the same way as at the start, leaving only the
                // last row.
                var loopToErr = Conversions.ToInteger(AccTBtblDataGridView.Rows.Count - 2);
                for (int k = 0; k <= loopToErr; k++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                // The pointer is restored before the message box so it does not stay changed while
                // the message is shown.
                Cursor = Cursors.Default;
                // Shows only the exception's message text; the report stays empty after the rows
                // are cleared.
                MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
                return;
                AccTBtblDataGridView.Columns[6].Visible = false;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "OPENING";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n1 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1; i < Conversion.Val(n1); i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Opening", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t1 = Conversions.ToString(0);
                        var loopTo1 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo1; j++)
                            t1 = Conversions.ToString(Operators.AddObject(t1, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t1;
                        string t2 = Conversions.ToString(0);
                        var loopTo2 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo2; j++)
                            t2 = Conversions.ToString(Operators.AddObject(t2, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t2;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "ASSETS";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n2 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo3 = Conversions.ToInteger(n2 - 1); i <= loopTo3; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Assets", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t3 = Conversions.ToString(0);
                        var loopTo4 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo4; j++)
                            t3 = Conversions.ToString(Operators.AddObject(t3, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t3;
                        string t4 = Conversions.ToString(0);
                        var loopTo5 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo5; j++)
                            t4 = Conversions.ToString(Operators.AddObject(t4, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t4;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression1 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression1, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "LIABILITIES";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n3 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo6 = Conversions.ToInteger(n3 - 1); i <= loopTo6; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Liabilities", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t5 = Conversions.ToString(0);
                        var loopTo7 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo7; j++)
                            t5 = Conversions.ToString(Operators.AddObject(t5, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t5;
                        string t6 = Conversions.ToString(0);
                        var loopTo8 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo8; j++)
                            t6 = Conversions.ToString(Operators.AddObject(t6, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t6;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression2 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression2, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "CAPITAL";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n4 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo9 = Conversions.ToInteger(n4 - 1); i <= loopTo9; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Capital", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t7 = Conversions.ToString(0);
                        var loopTo10 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo10; j++)
                            t7 = Conversions.ToString(Operators.AddObject(t7, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t7;
                        string t8 = Conversions.ToString(0);
                        var loopTo11 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo11; j++)
                            t8 = Conversions.ToString(Operators.AddObject(t8, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t8;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression3 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression3, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT EXPENSES";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n5 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo12 = Conversions.ToInteger(n5 - 1); i <= loopTo12; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Expenses", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t9 = Conversions.ToString(0);
                        var loopTo13 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo13; j++)
                            t9 = Conversions.ToString(Operators.AddObject(t9, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t9;
                        string t10 = Conversions.ToString(0);
                        var loopTo14 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo14; j++)
                            t10 = Conversions.ToString(Operators.AddObject(t10, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t10;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression4 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression4, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT EXPENSES";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n6 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo15 = Conversions.ToInteger(n6 - 1); i <= loopTo15; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Expenses", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t11 = Conversions.ToString(0);
                        var loopTo16 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo16; j++)
                            t11 = Conversions.ToString(Operators.AddObject(t11, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t11;
                        string t12 = Conversions.ToString(0);
                        var loopTo17 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo17; j++)
                            t12 = Conversions.ToString(Operators.AddObject(t12, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t12;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression5 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression5, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "DIRECT INCOME";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n7 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo18 = Conversions.ToInteger(n7 - 1); i <= loopTo18; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Income", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t13 = Conversions.ToString(0);
                        var loopTo19 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo19; j++)
                            t13 = Conversions.ToString(Operators.AddObject(t13, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t13;
                        string t14 = Conversions.ToString(0);
                        var loopTo20 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo20; j++)
                            t14 = Conversions.ToString(Operators.AddObject(t14, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t14;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression6 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression6, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "INDIRECT INCOME";
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                int n8 = LedgerHeadTblDataGridView.RowCount + 1;
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1, loopTo21 = Conversions.ToInteger(n8 - 1); i <= loopTo21; i++)
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Income", false))
                    {
                        LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + EscapeFilterValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value) + "'and LedBranch ='" + EscapeFilterValue(BranchCombo.Text) + "'";
                        string t15 = Conversions.ToString(0);
                        var loopTo22 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo22; j++)
                            t15 = Conversions.ToString(Operators.AddObject(t15, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                        string debitclosure = t15;
                        string t16 = Conversions.ToString(0);
                        var loopTo23 = Conversions.ToInteger(LedgerMainTBLDataGridView.RowCount - 1);
                        for (int j = 0; j <= loopTo23; j++)
                            t16 = Conversions.ToString(Operators.AddObject(t16, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                        string creditclosure = t16;
                        LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitclosure) - Conversion.Val(creditclosure);
                        string testsign = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsignamount = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                        string testsign2 = Strings.Left(testsign, 1);
                        if (Operators.CompareString(testsign2, "-", false) == 0)
                        {
                            string argexpression7 = testsignamount;
                            string testsignamount2 = Strings.Replace(argexpression7, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
                            testsignamount = testsignamount2;
                        }
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Dr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                            if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Cr", false))
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                                if (Operators.CompareString(testsign2, "-", false) == 0)
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = testsignamount;
                                }
                                else
                                {
                                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = testsignamount;
                                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                                }
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                string debitt = Conversions.ToString(0);
                var loopTo24 = Conversions.ToInteger(AccTBtblDataGridView.RowCount - 1);
                for (int k = 0; k <= loopTo24; k++)
                    debitt = Conversions.ToString(Operators.AddObject(debitt, AccTBtblDataGridView.Rows[k].Cells[4].Value));
                string tdebit = debitt;
                string creditt = Conversions.ToString(0);
                var loopTo25 = Conversions.ToInteger(AccTBtblDataGridView.RowCount - 1);
                for (int k = 0; k <= loopTo25; k++)
                    creditt = Conversions.ToString(Operators.AddObject(creditt, AccTBtblDataGridView.Rows[k].Cells[5].Value));
                string tcredit = creditt;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "TOTAL";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(tdebit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(tcredit);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                LedgerHeadTblBindingSource.MoveFirst();
                Cursor = Cursors.Default;
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Turns a grid cell value into text that can sit inside a single-quoted literal in a
        /// binding-source Filter expression. The filter above embeds each head name and the branch
        /// text through this method.
        /// </summary>
        private static string EscapeFilterValue(object value)
        {
            // A missing or database-null value becomes the empty string, so the filter then
            // matches only entries whose field equals "".
            if (value is null || value is DBNull)
                return "";
            // Doubles each single quote, which the filter expression reads as one literal quote.
            // For example, Bank's Loan becomes Bank''s Loan, and the literal still ends where the
            // code places the closing quote.
            return Conversions.ToString(value).Replace("'", "''");
        }
    }
}
