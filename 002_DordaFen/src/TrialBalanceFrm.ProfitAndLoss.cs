/*
 * Builds a profit and loss statement in AccTBtblDataGridView when PLBtn is clicked. For each
 * ledger in LedgerHeadTblDataGridView it filters LedgerMainTBLBindingSource to the chosen dates,
 * ledger and branch, sums the filtered entries' debit and credit columns, writes the net balance
 * back to the ledger row, and appends a statement row if the ledger's category matches. A first
 * pass adds direct ledgers, the two stock rows and the gross result; a second pass adds indirect
 * ledgers and the net result, which is also shown in NetProfitTxt. Both passes depend on
 * LedgerHeadTblDataGridView.CurrentRow following LedgerHeadTblBindingSource's position. On any
 * exception the whole build is run once more before an error message is shown.
 */
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen {
    public partial class TrialBalanceFrm : Form {
        /// <summary>
        /// Statement rows use a fixed column layout: column 2 holds the label or ledger name,
        /// column 3 copies the ledger head's column 1, column 4 is the debit amount, column 5 the
        /// credit amount, and column 6 the result on the two teal summary rows.
        /// </summary>
        private void PLBtn_Click(object sender, EventArgs e) {
            // Resets the Visual Basic Err state so an error recorded by an earlier click does not
            // linger while this build runs.
            ProjectData.ClearProjectError();
            try {
                // The loop runs Count - 1 times and always removes index 0, so exactly one row is
                // left. With 5 rows, loopto is 3, j runs 0 to 3, and four removals leave one row.
                int loopto = checked(AccTBtblDataGridView.Rows.Count - 2);
                for (int j = 0; j <= loopto; j = checked(j + 1)) {
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                }

                // Column 6 holds the Gross Profit and Net Profit results, so it is shown before
                // any summary row is written into it.
                AccTBtblDataGridView.Columns[6].Visible = true;

                // The loop starts at 1 and stops before RowCount + 1, so its body runs once per
                // grid row: with 3 rows, i takes 1, 2 and 3.
                int ledgerCount = checked(LedgerHeadTblDataGridView.RowCount + 1);
                // Each pass reads the ledger from CurrentRow, so the binding source must start on
                // the first ledger; MoveNext at the end of the body moves to the next one.
                LedgerHeadTblBindingSource.MoveFirst();
                int i = 1;
                while (i < Conversion.Val(ledgerCount)) {
                    // Limits the ledger entries to this ledger and branch within the date range.
                    // Single quotes in the ledger name and branch are doubled so a name containing
                    // an apostrophe stays inside its string literal; the dates are inserted as
                    // typed. Because the filter changes what LedgerMainTBLDataGridView shows, the
                    // sums below cover only the matching entries.
                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + BranchCombo.Text.Replace("'", "''") + "'";

                    // The running total is held as text: AddObject adds each column 12 value to it
                    // and the sum is turned back into a string on every step, then Conversion.Val
                    // reads the final text as a number. Column 12 is summed as the debit side and
                    // column 13 below as the credit side.
                    string debitTot = Conversions.ToString(0);
                    int loopto1 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto1; j = checked(j + 1)) {
                        debitTot = Conversions.ToString(Operators.AddObject(debitTot, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                    }

                    string creditTot = Conversions.ToString(0);
                    int loopto2 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto2; j = checked(j + 1)) {
                        creditTot = Conversions.ToString(Operators.AddObject(creditTot, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                    }

                    // The ledger's net balance is debit minus credit, e.g. 1000 debit and 1500
                    // credit give -500. It is stored in the ledger head's column 2, which the text
                    // and zero checks below read back.
                    LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitTot) - Conversion.Val(creditTot);

                    // The sign is taken from the first character of the balance text, and amtLed
                    // becomes the balance without its sign: "-500" gives res "-" and amtLed "500",
                    // while "750" leaves both unchanged.
                    string amt = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string amtLed = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string res = Strings.Left(amt, 1);
                    if (Operators.CompareString(res, "-", false) == 0) {
                        string tempStr = amtLed;
                        // A start of 1 and a count of -1 remove every "-" in the text, not just
                        // the first.
                        amtLed = Strings.Replace(tempStr, "-", "", 1, -1, CompareMethod.Binary);
                    }

                    // Column 4 of the ledger head holds the category. The comparison is binary, so
                    // the text must match exactly, including case.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Income", false)) {
                        // Comparing the numeric balance with "0" converts the string to a number,
                        // so a ledger whose balance is exactly zero adds no row.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            // AddNew appends an empty statement row and makes it current, and the
                            // CurrentRow writes that follow fill that new row.
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            // A negative balance means credits exceed debits, so the amount goes
                            // on the credit side; otherwise it goes on the debit side. -500 gives
                            // column 4 "0" and column 5 "500"; 750 gives column 4 "750" and column
                            // 5 "0".
                            if (Operators.CompareString(res, "-", false) == 0)
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            }
                            else
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    // Uses the same placement as Direct Income. A ledger has a single category
                    // value, so at most one of the two blocks adds a row for it.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Expenses", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    // Moves to the next ledger, so the next pass's CurrentRow reads refer to it.
                    LedgerHeadTblBindingSource.MoveNext();
                    i = checked(i + 1);
                }

                // The stock rows take the text boxes' contents as typed: opening stock goes on the
                // debit side and closing stock on the credit side, so both are included in the
                // gross totals below.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Opening Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = OpeningStk.Text;
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Closing Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = ClosingStk.Text;

                // Column 4 is summed over every statement row so far: the direct ledgers plus both
                // stock rows. This debit total, and the credit total below, feed the gross summary
                // row and are subtracted again when the net profit is worked out.
                string debit = Conversions.ToString(0);
                int loopto3 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto3; j = checked(j + 1))
                {
                    debit = Conversions.ToString(Operators.AddObject(debit, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                }
                string debitTotp = debit;

                string credit = Conversions.ToString(0);
                int loopto4 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto4; j = checked(j + 1)) {
                    credit = Conversions.ToString(Operators.AddObject(credit, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                }
                string creditTotp = credit;

                // Spacer row: only the label is set, to an empty string.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";

                AccTBtblBindingSource.AddNew();
                // The gross summary shows both totals, and column 6 holds credit minus debit;
                // debit 8000 and credit 10000 give 2000.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(debit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(credit);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(credit) - Conversion.Val(debit);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";

                // Returns the ledger head to its first row after the first pass left it at the
                // end.
                LedgerHeadTblBindingSource.MoveFirst();

                // The gross result is carried forward as its own row. A positive difference
                // becomes a Gross Profit on the credit side; a negative one becomes a Gross Loss
                // on the debit side with its sign flipped, so -1200 puts 1200 in column 4. A
                // difference of exactly zero adds no row.
                string tot = Conversions.ToString(Conversion.Val(credit) - Conversion.Val(debit));
                if (Conversion.Val(tot) > 0) {
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = 0;
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(tot);
                }

                if (Conversion.Val(tot) < 0) {
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Loss";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = -Conversion.Val(tot);
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = 0;
                }

                // The second pass walks the ledgers again using the same counting as the first
                // (RowCount passes), this time picking out the indirect categories.
                int ledgerCounts = checked(LedgerHeadTblDataGridView.RowCount + 1);
                LedgerHeadTblBindingSource.MoveFirst();
                int io = 1;
                while (io < Conversion.Val(ledgerCounts)) {
                    // Rebuilds the same date, ledger and branch filter for the current ledger,
                    // because the filter still holds the last ledger from the first pass.
                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + BranchCombo.Text.Replace("'", "''") + "'";

                    string debitToy = Conversions.ToString(0);
                    int loopto5 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto5; j = checked(j + 1)) {
                        debitToy = Conversions.ToString(Operators.AddObject(debitToy, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                    }
                    string debitToyp = debitToy;

                    string creditToy = Conversions.ToString(0);
                    int loopto6 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto6; j = checked(j + 1)) {
                        creditToy = Conversions.ToString(Operators.AddObject(creditToy, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                    }
                    string creditToyp = creditToy;

                    // Recomputes the balance and overwrites the ledger head's column 2 with the
                    // same debit-minus-credit value the first pass stored.
                    LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitToyp) - Conversion.Val(creditToyp);

                    string amt = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string amtLed = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);

                    string res = Strings.Left(amt, 1);
                    if (Operators.CompareString(res, "-", false) == 0) {
                        string tempStr = amtLed;
                        amtLed = Strings.Replace(tempStr, "-", "", 1, -1, CompareMethod.Binary);
                    }

                    // Indirect Expenses rows follow the same sign rule: a credit balance goes to
                    // column 5, anything else to column 4.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Expenses", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    // Indirect Income is placed in the same way; as in the first pass, only one
                    // category block can match a ledger.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Income", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    // Advances the ledger head so the next pass works on the following ledger.
                    LedgerHeadTblBindingSource.MoveNext();
                    io = checked(io + 1);
                }

                // These totals cover the whole statement: direct rows and stock (summing to
                // debit), the gross summary row (whose column 4 is also debit), the carried gross
                // row and the indirect rows.
                string debitPro = Conversions.ToString(0);
                int loopto7 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto7; j = checked(j + 1)) {
                    debitPro = Conversions.ToString(Operators.AddObject(debitPro, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                }
                string debitTotPro = debitPro;

                string creditPro = Conversions.ToString(0);
                int loopto8 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto8; j = checked(j + 1)) {
                    creditPro = Conversions.ToString(Operators.AddObject(creditPro, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                }
                string creditTotPro = creditPro;

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Net Profit";
                // Subtracting the gross totals twice removes both the direct and stock rows and
                // the gross summary row, leaving the carried gross row plus the indirect rows.
                // With debit 8000, credit 10000, a carried profit of 2000, indirect expenses of
                // 1500 and indirect income of 300, the debit total is 17500, so 17500 - 8000 -
                // 8000 = 1500.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(debitTotPro) - Conversion.Val(debit) - Conversion.Val(debit);
                // The same approach on the credit side: 22300 - 10000 - 10000 = 2300 in the
                // example above.
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(creditTotPro) - Conversion.Val(credit) - Conversion.Val(credit);
                // Column 6 is credit minus debit on the net row, so 2300 - 1500 gives 800; a
                // negative value means expenses exceed income.
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value);
                // The text box shows the same difference as column 6, read back from the row's
                // cells.
                NetProfitTxt.Text = Conversions.ToString(Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value));
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;

                // Leaves the ledger head on its first row and restores the default cursor once the
                // statement is complete.
                LedgerHeadTblBindingSource.MoveFirst();
                Cursor = Cursors.Default;
            }
            catch (Exception ex) {
                // Records the exception in the Err state, then runs the same build a second time.
                // The original exception is kept so its message can be shown if the second attempt
                // also fails.
                ProjectData.SetProjectError(ex);
                try {
                // Removes the rows left from the failed attempt, keeping the new-row placeholder.
                int loopto0 = checked(AccTBtblDataGridView.Rows.Count - 2);
                for (int j = 0; j <= loopto0; j = checked(j + 1)) {
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                }
                // As in the first attempt, column 6 is shown before the summary rows are written
                // into it.
                AccTBtblDataGridView.Columns[6].Visible = true;

                // Repeats the first pass from the first ledger, recomputing every direct ledger's
                // balance in column 2 of the ledger head.
                int ledgerCount = checked(LedgerHeadTblDataGridView.RowCount + 1);
                LedgerHeadTblBindingSource.MoveFirst();
                int i = 1;
                while (i < Conversion.Val(ledgerCount)) {
                    // The filter is rebuilt with the same escaping of quotes in the ledger name
                    // and branch, so the sums read only this ledger's entries in range.
                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + BranchCombo.Text.Replace("'", "''") + "'";

                    string debitTot = Conversions.ToString(0);
                    int loopto9 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto9; j = checked(j + 1)) {
                        debitTot = Conversions.ToString(Operators.AddObject(debitTot, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                    }

                    string creditTot = Conversions.ToString(0);
                    int loopto10 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto10; j = checked(j + 1)) {
                        creditTot = Conversions.ToString(Operators.AddObject(creditTot, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                    }

                    // The net balance is debit minus credit again, stored where the sign and zero
                    // checks below read it.
                    LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitTot) - Conversion.Val(creditTot);

                    string amt = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string amtLed = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    // The sign is read from the first character and stripped from amtLed, as in
                    // the first attempt.
                    string res = Strings.Left(amt, 1);
                    if (Operators.CompareString(res, "-", false) == 0) {
                        string tempStr = amtLed;
                        amtLed = Strings.Replace(tempStr, "-", "", 1, -1, CompareMethod.Binary);
                    }

                    // Direct Income: a zero balance adds no row; a negative balance goes to column
                    // 5 and any other balance to column 4.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Income", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    // Direct Expenses uses the same zero check and the same sign rule.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Direct Expenses", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                    i = checked(i + 1);
                }

                // Opening stock is added on the debit side and closing stock on the credit side,
                // both taken as typed from the text boxes.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Opening Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = OpeningStk.Text;
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Closing Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = ClosingStk.Text;

                // These gross totals cover every row then in the grid.
                string debit = Conversions.ToString(0);
                int loopto11 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto11; j = checked(j + 1)) {
                    debit = Conversions.ToString(Operators.AddObject(debit, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                }
                string debitTotp = debit;

                string credit = Conversions.ToString(0);
                int loopto12 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto12; j = checked(j + 1)) {
                    credit = Conversions.ToString(Operators.AddObject(credit, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                }
                string creditTotp = credit;

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";

                // Gross summary row: both totals, with credit minus debit in column 6.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(debit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(credit);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(credit) - Conversion.Val(debit);

                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";

                LedgerHeadTblBindingSource.MoveFirst();

                // The carried row follows the same rule: positive is Gross Profit on the credit
                // side, negative is Gross Loss with its sign flipped on the debit side, and zero
                // adds nothing.
                string tot = Conversions.ToString(Conversion.Val(credit) - Conversion.Val(debit));
                if (Conversion.Val(tot) > 0) {
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = 0;
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(tot);
                }

                if (Conversion.Val(tot) < 0) {
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Loss";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = -Conversion.Val(tot);
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = 0;
                }

                // Repeats the second pass for indirect ledgers, starting again from the first
                // ledger.
                int ledgerCounts = checked(LedgerHeadTblDataGridView.RowCount + 1);
                LedgerHeadTblBindingSource.MoveFirst();
                int io = 1;
                while (io < Conversion.Val(ledgerCounts)) {
                    // The filter is reset for each ledger, replacing the one left over from the
                    // previous pass.
                    LedgerMainTBLBindingSource.Filter = "LedDate >= '" + StartDate.Text + "'and LedDate <='" + EndDate.Text + "'and LedLedgerName ='" + Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value).Replace("'", "''") + "'and LedBranch ='" + BranchCombo.Text.Replace("'", "''") + "'";

                    string debitToy = Conversions.ToString(0);
                    int loopto13 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto13; j = checked(j + 1)) {
                        debitToy = Conversions.ToString(Operators.AddObject(debitToy, LedgerMainTBLDataGridView.Rows[j].Cells[12].Value));
                    }
                    string debitToyp = debitToy;

                    string creditToy = Conversions.ToString(0);
                    int loopto14 = checked(LedgerMainTBLDataGridView.RowCount - 1);
                    for (int j = 0; j <= loopto14; j = checked(j + 1)) {
                        creditToy = Conversions.ToString(Operators.AddObject(creditToy, LedgerMainTBLDataGridView.Rows[j].Cells[13].Value));
                    }
                    string creditToyp = creditToy;

                    LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(debitToyp) - Conversion.Val(creditToyp);

                    string amt = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string amtLed = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);

                    string res = Strings.Left(amt, 1);
                    if (Operators.CompareString(res, "-", false) == 0) {
                        string tempStr = amtLed;
                        amtLed = Strings.Replace(tempStr, "-", "", 1, -1, CompareMethod.Binary);
                    }

                    // Indirect Expenses follows the same sign rule and skips zero balances.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Expenses", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    // Indirect Income is placed the same way.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[4].Value, "Indirect Income", false)) {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false)) {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);

                            if (Operators.CompareString(res, "-", false) == 0) {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = amtLed;
                            } else {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = amtLed;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                    io = checked(io + 1);
                }

                // The totals include every row, so the gross amounts are counted twice in them, as
                // in the first attempt.
                string debitPro = Conversions.ToString(0);
                int loopto15 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto15; j = checked(j + 1)) {
                    debitPro = Conversions.ToString(Operators.AddObject(debitPro, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                }
                string debitTotPro = debitPro;

                string creditPro = Conversions.ToString(0);
                int loopto16 = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= loopto16; j = checked(j + 1)) {
                    creditPro = Conversions.ToString(Operators.AddObject(creditPro, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                }
                string creditTotPro = creditPro;

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Net Profit";
                // Removing the gross totals twice leaves only the carried gross row and the
                // indirect rows, matching the calculation in the first attempt.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(debitTotPro) - Conversion.Val(debit) - Conversion.Val(debit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(creditTotPro) - Conversion.Val(credit) - Conversion.Val(credit);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value);
                // The net result is written both to column 6 and to NetProfitTxt.
                NetProfitTxt.Text = Conversions.ToString(Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value));
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;

                // Leaves the ledger head on its first row after a successful retry.
                LedgerHeadTblBindingSource.MoveFirst();
                Cursor = Cursors.Default;
                } catch (Exception retryEx) {
                    // If the retry fails too, the cursor is reset and one message shows the
                    // original error and the retry error on separate lines. Any rows the retry had
                    // already added stay in the grid.
                    Cursor = Cursors.Default;
                    MessageBox.Show(ex.Message + Environment.NewLine + retryEx.Message);
                }
                // The recorded error is cleared only after the rebuild finishes. An exception
                // thrown during the rebuild is shown to the user.
                ProjectData.ClearProjectError();
            }
        }
    }
}
