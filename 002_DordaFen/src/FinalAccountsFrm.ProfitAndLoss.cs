/*
 * Builds a profit and loss statement in AccTBtblDataGridView from the ledger heads shown in
 * LedgerHeadTblDataGridView when PLBtn is clicked. The handler clears the statement grid and walks
 * the ledger binding source for Direct Income and Direct Expenses. It adds opening and closing
 * stock from two text boxes, totals the two amount columns, and writes a Gross Profit summary plus
 * a carried Gross Profit or Gross Loss row. A second walk adds Indirect Expenses and Indirect
 * Income, then a Net Profit row and NetProfitTxt are worked out from fresh totals minus the
 * first-section totals. Each new row is created with AccTBtblBindingSource.AddNew and filled
 * through the grid's CurrentRow, and if anything throws, the catch block repeats the whole
 * sequence once.
 */
using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class FinalAccountsFrm : Form
    {
        /// <summary>
        /// Reads the ledger grid through LedgerHeadTblBindingSource, with MoveFirst before each
        /// pass and MoveNext after each record, rather than indexing Rows. Columns 2 and 3 of the
        /// statement take ledger columns 0 and 1. Columns 4 and 5 take the two sides of each
        /// amount. Column 6 holds a difference only on summary rows. Ledger column 2 is the signed
        /// balance and column 3 is the text that picks the section.
        /// </summary>
        private void PLBtn_Click(object sender, EventArgs e)
        {
            // Declared outside the try so the try and the catch share it; it stays null unless a
            // negative gross result is found, and then holds that result's text without its minus
            // sign.
            object grossLossValue = null;
            // Resets the Visual Basic Err state before the statement is built.
            ProjectData.ClearProjectError();
            try
            {
                // The inclusive bound Count - 2 removes Count - 1 rows from the top, leaving
                // exactly one row; with 5 rows it removes 4, and with 0 or 1 rows the bound is
                // negative and nothing is removed.
                int num = checked((AccTBtblDataGridView.Rows.Count - 2));
                for (int i = 0; i <= num; i++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                // Column 6 shows the difference written on the Gross Profit and Net Profit summary
                // rows.
                AccTBtblDataGridView.Columns[6].Visible = true;
                // The loop runs RowCount times: with 4 ledger rows num2 is 5 and j goes from 1 to
                // 4, one MoveNext per pass.
                int num2 = checked((LedgerHeadTblDataGridView.RowCount + 1));
                LedgerHeadTblBindingSource.MoveFirst();
                for (int j = 1; j < Conversion.Val(num2); j++)
                {
                    // text keeps the balance as read so its first character can be tested, while
                    // value is the copy that loses its minus sign.
                    string text = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string value = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string text2 = Strings.Left(text, 1);
                    // A leading '-' marks a negative balance; Replace with count -1 removes every
                    // '-' in value, so -1500 becomes 1500 and the sign survives only in which
                    // column the amount lands in.
                    if (Operators.CompareString(text2, "-", false) == 0)
                    {
                        string value2 = value;
                        value = Strings.Replace(value2, "-", "", 1, -1, CompareMethod.Binary);
                    }
                    // Both the section name and the balance test must pass; the balance compared
                    // with "0" is the original signed cell value, not the stripped copy.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Income", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        // AddNew appends a row to the statement's data source and makes it
                        // current, which is why the following writes go through CurrentRow;
                        // writing before AddNew would overwrite the previous row.
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        // Negative balances go to column 5 and positive ones to column 4, with "0"
                        // filling the other side so both columns can be totalled.
                        if (Operators.CompareString(text2, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    // Same placement rule as Direct Income; both checks run for every ledger row,
                    // but a row has one section name, so at most one of them adds a row.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Expenses", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text2, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    // Advancing the binding source is what moves
                    // LedgerHeadTblDataGridView.CurrentRow; the counter j never indexes a row.
                    LedgerHeadTblBindingSource.MoveNext();
                }
                // The stock rows get no value in column 3; opening stock goes to column 4 and
                // closing stock to column 5, taken as typed in the text boxes.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Opening Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = OpeningStk.Text;
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Closing Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = ClosingStk.Text;
                // text3 folds column 4 of every row so far, including both stock rows and the last
                // row at index RowCount - 1, through late-bound Operators.AddObject starting from
                // "0"; it is kept as text and read back with Conversion.Val.
                string text3 = Conversions.ToString(0);
                int num3 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num3; j++)
                    text3 = Conversions.ToString(Operators.AddObject(text3, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                // text5 does the same for column 5; text3 and text5 are reused by the Net Profit
                // row, so nothing in between may reassign them.
                string text5 = Conversions.ToString(0);
                int num4 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num4; j++)
                    text5 = Conversions.ToString(Operators.AddObject(text5, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                // A row with an empty label separates the sections.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                // Summary row: column 6 is column 5 minus column 4, so totals of 700 and 1000 show
                // 300; the teal styling marks it as a total.
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(text3);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(text5);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(text5) - Conversion.Val(text3);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                LedgerHeadTblBindingSource.MoveFirst();
                // value3 is the gross result as text; positive means column 5 outweighs column 4,
                // negative the reverse, and exactly zero adds neither carry row.
                string value3 = Conversions.ToString(Conversion.Val(text5) - Conversion.Val(text3));
                // A gross profit is carried down into column 5 of the second section.
                if (Conversion.Val(value3) > 0.0)
                {
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = 0;
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(value3);
                }
                // A gross loss is carried into column 4 as a positive amount: -250 becomes "250"
                // once the minus is stripped.
                if (Conversion.Val(value3) < 0.0)
                {
                    string text7 = value3;
                    string text8 = Strings.Left(text7, 1);
                    if (Operators.CompareString(text8, "-", false) == 0)
                    {
                        grossLossValue = Strings.Replace(value3, "-", "", 1, -1, CompareMethod.Binary);
                    }
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Loss";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(RuntimeHelpers.GetObjectValue(grossLossValue));
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = 0;
                }
                // Second walk over every ledger row, with the same count and sign rules, now
                // picking Indirect Expenses and Indirect Income.
                int num5 = checked((LedgerHeadTblDataGridView.RowCount + 1));
                LedgerHeadTblBindingSource.MoveFirst();
                for (int j = 1; j < Conversion.Val(num5); j++)
                {
                    string text9 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string value5 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string text8 = Strings.Left(text9, 1);
                    if (Operators.CompareString(text8, "-", false) == 0)
                    {
                        string value6 = value5;
                        value5 = Strings.Replace(value6, "-", "", 1, -1, CompareMethod.Binary);
                    }
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Expenses", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text8, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value5;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value5;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    // Indirect Income is placed like every other section: a leading '-' sends the
                    // amount to column 5, otherwise to column 4.
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Income", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text8, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value5;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value5;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    LedgerHeadTblBindingSource.MoveNext();
                }
                // text10 and text12 are fresh totals over the whole grid, so they include the
                // first section, the stock rows, the Gross Profit summary row that repeats text3
                // and text5, the carried gross row and the indirect rows.
                string text10 = Conversions.ToString(0);
                int num6 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num6; j++)
                    text10 = Conversions.ToString(Operators.AddObject(text10, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                string text12 = Conversions.ToString(0);
                int num7 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num7; j++)
                    text12 = Conversions.ToString(Operators.AddObject(text12, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Net Profit";
                // Subtracting text3 twice removes the first section and its repeat on the summary
                // row, leaving the carried gross row and the indirect rows. Example: text3 700, a
                // 100 indirect expense and a gross profit carried in column 5 give text10 = 700 +
                // 700 + 100 = 1500, and 1500 - 700 - 700 = 100.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = (Conversion.Val(text10) - Conversion.Val(text3) - Conversion.Val(text3));
                // Same for column 5: text5 1000, a carried gross profit of 300 and indirect income
                // of 50 give text12 = 2350, and 2350 - 1000 - 1000 = 350.
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = (Conversion.Val(text12) - Conversion.Val(text5) - Conversion.Val(text5));
                // The net result is column 5 minus column 4, 350 - 100 = 250 in the example, and
                // NetProfitTxt receives the same value.
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value);
                NetProfitTxt.Text = Conversions.ToString(Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value));
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                // Leaves the ledger binding source on its first record.
                LedgerHeadTblBindingSource.MoveFirst();
                // Enables the report button once the statement rows are in place, and restores the
                // default cursor.
                ViewReport.Enabled = true;
                this.Cursor = Cursors.Default;
            }
            catch (Exception ex)
            {
                // The catch block rebuilds the same statement step by step. It clears the rows
                // the failed attempt already added first, so nothing is counted twice.
                ProjectData.SetProjectError(ex);
                // The catch has no handler of its own, so an exception thrown during this rerun
                // leaves PLBtn_Click, and the ClearProjectError at its end never runs.
                int num = checked((AccTBtblDataGridView.Rows.Count - 2));
                for (int i = 0; i <= num; i++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                AccTBtblDataGridView.Columns[6].Visible = true;
                int num2 = checked((LedgerHeadTblDataGridView.RowCount + 1));
                LedgerHeadTblBindingSource.MoveFirst();
                // First walk again: Direct Income and Direct Expenses with the same sign-to-column
                // rule as in the try.
                for (int j = 1; j < Conversion.Val(num2); j++)
                {
                    string text = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string value = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string text2 = Strings.Left(text, 1);
                    if (Operators.CompareString(text2, "-", false) == 0)
                    {
                        string value2 = value;
                        value = Strings.Replace(value2, "-", "", 1, -1, CompareMethod.Binary);
                    }
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Income", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text2, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Direct Expenses", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text2, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    LedgerHeadTblBindingSource.MoveNext();
                }
                // The stock rows and the text3 and text5 totals are rebuilt from the new rows;
                // these are new locals, not the values from the failed attempt.
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Opening Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = OpeningStk.Text;
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Closing Stock";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = ClosingStk.Text;
                string text3 = Conversions.ToString(0);
                int num3 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num3; j++)
                    text3 = Conversions.ToString(Operators.AddObject(text3, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                string text5 = Conversions.ToString(0);
                int num4 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num4; j++)
                    text5 = Conversions.ToString(Operators.AddObject(text5, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(text3);
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(text5);
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(text5) - Conversion.Val(text3);
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                LedgerHeadTblBindingSource.MoveFirst();
                string value3 = Conversions.ToString(Conversion.Val(text5) - Conversion.Val(text3));
                if (Conversion.Val(value3) > 0.0)
                {
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Profit";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = 0;
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(value3);
                }
                // grossLossValue is not reset before this branch, but it is reassigned whenever
                // the rerun finds a negative gross result.
                if (Conversion.Val(value3) < 0.0)
                {
                    string text7 = value3;
                    string text8 = Strings.Left(text7, 1);
                    if (Operators.CompareString(text8, "-", false) == 0)
                    {
                        grossLossValue = Strings.Replace(value3, "-", "", 1, -1, CompareMethod.Binary);
                    }
                    AccTBtblBindingSource.AddNew();
                    AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Gross Loss";
                    AccTBtblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(RuntimeHelpers.GetObjectValue(grossLossValue));
                    AccTBtblDataGridView.CurrentRow.Cells[5].Value = 0;
                }
                // Second walk for the indirect sections, with the same rules as in the try.
                int num5 = checked((LedgerHeadTblDataGridView.RowCount + 1));
                LedgerHeadTblBindingSource.MoveFirst();
                for (int j = 1; j < Conversion.Val(num5); j++)
                {
                    string text9 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string value5 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string text8 = Strings.Left(text9, 1);
                    if (Operators.CompareString(text8, "-", false) == 0)
                    {
                        string value6 = value5;
                        value5 = Strings.Replace(value6, "-", "", 1, -1, CompareMethod.Binary);
                    }
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Expenses", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text8, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value5;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value5;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    if (Operators.ConditionalCompareObjectEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[3].Value, "Indirect Income", false) && Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value, "0", false))
                    {
                        AccTBtblBindingSource.AddNew();
                        AccTBtblDataGridView.CurrentRow.Cells[2].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[0].Value);
                        AccTBtblDataGridView.CurrentRow.Cells[3].Value = RuntimeHelpers.GetObjectValue(LedgerHeadTblDataGridView.CurrentRow.Cells[1].Value);
                        if (Operators.CompareString(text8, "-", false) == 0)
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = "0";
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = value5;
                        }
                        else
                        {
                            AccTBtblDataGridView.CurrentRow.Cells[4].Value = value5;
                            AccTBtblDataGridView.CurrentRow.Cells[5].Value = "0";
                        }
                    }
                    LedgerHeadTblBindingSource.MoveNext();
                }
                string text10 = Conversions.ToString(0);
                int num6 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num6; j++)
                    text10 = Conversions.ToString(Operators.AddObject(text10, AccTBtblDataGridView.Rows[j].Cells[4].Value));
                string text12 = Conversions.ToString(0);
                int num7 = checked((AccTBtblDataGridView.RowCount - 1));
                for (int j = 0; j <= num7; j++)
                    text12 = Conversions.ToString(Operators.AddObject(text12, AccTBtblDataGridView.Rows[j].Cells[5].Value));
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "";
                AccTBtblBindingSource.AddNew();
                AccTBtblDataGridView.CurrentRow.Cells[2].Value = "Net Profit";
                // Same double subtraction as in the try, which depends on the Gross Profit summary
                // row repeating text3 and text5.
                AccTBtblDataGridView.CurrentRow.Cells[4].Value = (Conversion.Val(text10) - Conversion.Val(text3) - Conversion.Val(text3));
                AccTBtblDataGridView.CurrentRow.Cells[5].Value = (Conversion.Val(text12) - Conversion.Val(text5) - Conversion.Val(text5));
                AccTBtblDataGridView.CurrentRow.Cells[6].Value = Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value);
                NetProfitTxt.Text = Conversions.ToString(Operators.SubtractObject(AccTBtblDataGridView.CurrentRow.Cells[5].Value, AccTBtblDataGridView.CurrentRow.Cells[4].Value));
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Teal;
                AccTBtblDataGridView.CurrentRow.DefaultCellStyle.ForeColor = Color.White;
                LedgerHeadTblBindingSource.MoveFirst();
                ViewReport.Enabled = true;
                this.Cursor = Cursors.Default;
                // Err keeps the caught exception while the rerun works and is cleared only after
                // it finishes.
                ProjectData.ClearProjectError();
            }
        }
    }
}
