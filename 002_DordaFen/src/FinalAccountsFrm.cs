/*
 * Fills the AccTBtbl grid with a two-part statement built from the rows of the ledger-head grid.
 * First come the rows whose cell 3 reads Liabilities or Capital, then a Net Profit row and a teal
 * Total Liabilities row, then the rows marked Assets, a Closing Stock row and a teal Total Assets
 * row. Ledger rows are read by stepping LedgerHeadTblBindingSource from its first record, so the
 * grid's current row acts as the read cursor throughout. Totals come from summing whole grid
 * columns, so the asset totals are worked out from sums that still contain the liability part.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DordaFen;

namespace DordaFen
{
    public partial class FinalAccountsFrm
    {

        /// <summary>
        /// Rebuilds the statement from an emptied grid on each call, so repeated clicks do not
        /// stack rows. If any step throws, the catch block clears the grid and runs the same build
        /// a second time. The finally block restores the cursor on every exit path.
        /// </summary>
        private void Bsheet_Click(object sender, EventArgs e)
        {
            // PLBtn_Click runs with the same sender and arguments before the grid is cleared and
            // before NetProfitTxt and ClosingStk are read below.
            PLBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            // The wait cursor is set only after PLBtn_Click returns, and the finally block resets
            // it whether the method returns or throws.
            Cursor = Cursors.WaitCursor;
            // Resets the Visual Basic Err state, so an error recorded by earlier code does not
            // carry into this run.
            ProjectData.ClearProjectError();
            int RecordNo1;
            string GredProfit, GredLoss, a, b, s;
            int LedgerRecordNo;
            string LedgerName, LedgerBalance, X1, X2;
            int count;
            try
            {
                // EndLoop is Rows.Count - 2 and the loop bound is inclusive, so Rows.Count - 1
                // rows are removed from the top and only the last row stays. With 5 rows, indices
                // 0 to 3 run and four rows go. With 0 or 1 rows, EndLoop is negative and nothing
                // is removed.
                int EndLoop = checked(AccTBtblDataGridView.Rows.Count - 2);
                for (int z = 0; z <= EndLoop; z++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                // Column 6 receives the difference value on the two total rows, so it is made
                // visible before they are written.
                AccTBtblDataGridView.Columns[6].Visible = true;


                // RecordNo1 is RowCount + 1 and k counts up from 1 while below it, so the loop
                // runs exactly RowCount times; with 4 ledger rows, k takes 1 to 4. Each pass reads
                // CurrentRow, then MoveNext advances it.
                RecordNo1 = checked(LedgerHeadTblDataGridView.RowCount + 1);
                LedgerHeadTblBindingSource.MoveFirst();
                for (int k = 1; k < Conversion.Val(RecordNo1); k++)
                {
                    // Both the name and the balance are taken from cell 2 of the current ledger
                    // row, so the sign test below looks at the first character of that cell's
                    // text.
                    LedgerName = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    LedgerBalance = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);                    // Positive OR Negitive Balance
                    // Strings.Left gives an empty string for empty text, so the minus test fails
                    // and the value is kept unchanged.
                    a = Strings.Left(LedgerName, 1);
                    if (Operators.CompareString(a, "-", false) == 0)                    
                    {      
                       X1 = LedgerBalance;                       
                       // Replace with start 1 and count -1 removes every minus sign, not only the
                       // leading one, so "-1500" becomes "1500". The sign itself survives only in
                       // a, which picks the column below.
                       X2 = Strings.Replace(X1, "-", "", 1, -1, CompareMethod.Binary);
                       LedgerBalance = X2;
                    }

                    // OrObject joins the two Visual Basic equality results, so a row is taken when
                    // cell 3 equals Liabilities or Capital. Any other text, Assets included, is
                    // passed over in this walk.
                    if (Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Liabilities", false), Operators.CompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Capital", false))))
                    {
                        // A balance equal to "0" adds no row, so zero balances are absent from
                        // both the listing and the column sums.
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            // AddNew appends a row and makes it the current one, which is why
                            // every following write goes through CurrentRow.
                            AccTBtblBindingSource.AddNew();
                            // Cells 0 and 1 of the ledger row are copied into cells 2 and 3 of the
                            // new row.
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                            // Minus-signed balances go to cell 5 with cell 4 set to "0", and all
                            // others go to cell 4 with cell 5 set to "0". Each row therefore feeds
                            // only one of the two sums taken later.
                            if (Operators.CompareString(a, "-", false) == 0)
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = LedgerBalance;
                            }
                            else
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = LedgerBalance;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                // The Net Profit row is added before the sums are taken, so NetProfitTxt's text is
                // counted in the cell-5 sum of this part.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Net Profit";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = NetProfitTxt.Text;
                // The sum starts as the string "0" and adds cell 4 of every row, index 0 to
                // RowCount - 1. Operators.AddObject applies Visual Basic + rules to whatever types
                // the cells hold, and the result is turned back into a string on each pass.
                GredProfit = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= count; j++)
                    GredProfit = Conversions.ToString(Operators.AddObject(GredProfit, AccTBtblDataGridView.Rows[j].Cells[4].Value));

                // a now holds the cell-4 sum of the liability part rather than the sign character,
                // and b below holds the cell-5 sum. Both are needed later to take this part back
                // out of the Total Assets figures.
                a = GredProfit;
                GredLoss = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= count; j++)
                    GredLoss = Conversions.ToString(Operators.AddObject(GredLoss, AccTBtblDataGridView.Rows[j].Cells[5].Value));

                b = GredLoss;
                // A spacer row has only cell 2 set, to an empty string, and separates the total
                // row from the listings around it.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Total Liabilities";
                // Val reads the leading numeric part of each sum. Cell 6 is cell 5 minus cell 4
                // here, so sums of 300 and 1000 give 700. The Total Assets row later uses the
                // opposite order.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(GredProfit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(GredLoss);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(GredLoss) - Conversion.Val(GredProfit);
                // Teal background and white text mark the two total rows.
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                LedgerHeadTblBindingSource.MoveFirst();
                // LedgerRecordNo again gives RowCount passes. MoveFirst on both sides of this line
                // makes the second walk start at the first ledger record.
                LedgerRecordNo = checked(LedgerHeadTblDataGridView.RowCount + 1);
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1; i < Conversion.Val(LedgerRecordNo); i++)
                {
                    LedgerName = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    LedgerBalance = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);                    // Positive OR Negitive Balance
                    s = Strings.Left(LedgerName, 1);
                    if (Operators.CompareString(s, "-", false) == 0)
                    {
                        X1 = LedgerBalance;
                        X2 = Strings.Replace(X1, "-", "", 1, -1, CompareMethod.Binary);
                        LedgerBalance = X2;

                    }


                    // This walk matches the first, except that only rows whose cell 3 equals
                    // Assets are listed. It uses s in place of a, so a keeps the liability sum.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Assets", false))
                    {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                            if (Operators.CompareString(s, "-", false) == 0)
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = LedgerBalance;
                            }
                            else
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = LedgerBalance;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }
                    LedgerHeadTblBindingSource.MoveNext();
                }

                // Closing Stock goes in cell 4 with cell 5 set to "0"; ClosingStk's text is stored
                // as it stands.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Closing Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = ClosingStk.Text;
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                GredProfit = Conversions.ToString(0);
                // These sums run over the whole grid again. They include the liability rows, the
                // Net Profit row, the Total Liabilities row and the spacer rows, as well as the
                // asset rows.
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int m = 0; m <= count; m++)
                    GredProfit = Conversions.ToString(Operators.AddObject(GredProfit, AccTBtblDataGridView.Rows[m].Cells[4].Value));

                GredLoss = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= count; j++)
                    GredLoss = Conversions.ToString(Operators.AddObject(GredLoss, AccTBtblDataGridView.Rows[j].Cells[5].Value));

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Total Assets";
                // Subtracting a twice removes the liability part from the full-grid sum: once for
                // the listed rows and once for the Total Liabilities row, whose cell 4 equals a.
                // With listed liabilities of 500 in cell 4 and assets of 800, the full sum is 500
                // + 500 + 800 = 1800, and 1800 - 500 - 500 gives 800.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(GredProfit) - Conversion.Val(a) - Conversion.Val(a);
                // Cell 5 takes out b twice for the same reason, since the Total Liabilities row's
                // cell 5 equals b.
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(GredLoss) - Conversion.Val(b) - Conversion.Val(b);
                // Cell 6 is cell 4 minus cell 5, computed with SubtractObject on the two values
                // just written.
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[4].Value, AccTBtblDataGridView.CurrentRow.Cells[5].Value);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                // The walks leave the ledger binding source on its last record, so it is put back
                // on the first.
                LedgerHeadTblBindingSource.MoveFirst();
                // ViewReport is enabled only after a build runs to its end, here or at the end of
                // the catch block.
                ViewReport.Enabled = true;
                Cursor = Cursors.Default;
                return;
            }
            catch (Exception ex)
            {
                // Any exception thrown by the block above lands here. The rows added before the
                // failure are removed first, and this handler then starts building from the
                // first step again. This code is not protected by a try
                // of its own, so an exception here goes to the caller.
                ProjectData.SetProjectError(ex);
                // The rows left by the failed attempt are cleared with the same remove-from-top
                // loop as at the start, keeping the last row.
                int EndLoop = checked(AccTBtblDataGridView.Rows.Count - 2);
                for (int z = 0; z <= EndLoop; z++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                AccTBtblDataGridView.Columns[6].Visible = true;


                RecordNo1 = checked(LedgerHeadTblDataGridView.RowCount + 1);
                // MoveFirst matters here, because the failed attempt may have left the ledger
                // binding source partway through its records.
                LedgerHeadTblBindingSource.MoveFirst();
                for (int k = 1; k < Conversion.Val(RecordNo1); k++)
                {
                    LedgerName = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    LedgerBalance = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);                    // Positive OR Negitive Balance
                    a = Strings.Left(LedgerName, 1);
                    if (Operators.CompareString(a, "-", false) == 0)
                    {
                        X1 = LedgerBalance;
                        X2 = Strings.Replace(X1, "-", "", 1, -1, CompareMethod.Binary);
                        LedgerBalance = X2;

                    }

                    if (Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Liabilities", false), Operators.CompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Capital", false))))
                    {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                            if (Operators.CompareString(a, "-", false) == 0)
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = LedgerBalance;
                            }
                            else
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = LedgerBalance;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }

                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Net Profit";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = NetProfitTxt.Text;
                GredProfit = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= count; j++)
                    GredProfit = Conversions.ToString(Operators.AddObject(GredProfit, AccTBtblDataGridView.Rows[j].Cells[4].Value));

                // As in the first attempt, a and b take the liability sums that the Total Assets
                // row subtracts twice.
                a = GredProfit;
                GredLoss = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= count; j++)
                    GredLoss = Conversions.ToString(Operators.AddObject(GredLoss, AccTBtblDataGridView.Rows[j].Cells[5].Value));

                b = GredLoss;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Total Liabilities";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(GredProfit);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(GredLoss);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(GredLoss) - Conversion.Val(GredProfit);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                LedgerHeadTblBindingSource.MoveFirst();
                // Starts the second walk over the ledger rows, this time listing those marked
                // Assets, exactly as in the first attempt.
                LedgerRecordNo = checked(LedgerHeadTblDataGridView.RowCount + 1);
                LedgerHeadTblBindingSource.MoveFirst();
                for (int i = 1; i < Conversion.Val(LedgerRecordNo); i++)
                {
                    LedgerName = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    LedgerBalance = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);                    // Positive OR Negitive Balance
                    s = Strings.Left(LedgerName, 1);
                    if (Operators.CompareString(s, "-", false) == 0)
                    {
                        X1 = LedgerBalance;
                        X2 = Strings.Replace(X1, "-", "", 1, -1, CompareMethod.Binary);
                        LedgerBalance = X2;
                    }


                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Assets", false))
                    {
                        if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                        {
                            AccTBtblBindingSource.AddNew();
                            AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                            AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                            if (Operators.CompareString(s, "-", false) == 0)
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = LedgerBalance;
                            }
                            else
                            {
                                AccTBtblDataGridView.CurrentRow.Cells[4].Value = LedgerBalance;
                                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                            }
                        }
                    }
                    LedgerHeadTblBindingSource.MoveNext();
                }

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Closing Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = ClosingStk.Text;
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                GredProfit = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int m = 0; m <= count; m++)
                    GredProfit = Conversions.ToString(Operators.AddObject(GredProfit, AccTBtblDataGridView.Rows[m].Cells[4].Value));

                GredLoss = Conversions.ToString(0);
                count = checked(AccTBtblDataGridView.RowCount - 1);
                for (int j = 0; j <= count; j++)
                    GredLoss = Conversions.ToString(Operators.AddObject(GredLoss, AccTBtblDataGridView.Rows[j].Cells[5].Value));

                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Total Assets";
                // Same double subtraction as in the first attempt: the full-grid sums minus the
                // listed liability rows and the Total Liabilities row.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(GredProfit) - Conversion.Val(a) - Conversion.Val(a);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(GredLoss) - Conversion.Val(b) - Conversion.Val(b);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[4].Value, AccTBtblDataGridView.CurrentRow.Cells[5].Value);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                LedgerHeadTblBindingSource.MoveFirst();
                ViewReport.Enabled = true;
                Cursor = Cursors.Default;
                // Resets the Err state set from the caught exception, but only once the second
                // build finishes. If that build throws, the exception leaves with Err still set.
                ProjectData.ClearProjectError();
                return;
            }
            finally
            {
                // Runs after either return and after an exception escaping the catch block, so the
                // wait cursor never stays on.
                Cursor = Cursors.Default;
            }
        }
    }

}
