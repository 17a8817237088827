/*
 * Drives a Z-report screen: a search loads Z report rows for a date range and narrows them by
 * branch and user, and entering a cell of a report row loads that row's transactions and rebuilds
 * four payment summaries from them. SummaryBTN_Click gathers the distinct keys of
 * TransactionSingleTBLDataGridView and DataGridView1 into mode, bank and credit summaries, totals
 * each key from both grids, and merges the keys other than "<Default>" into an employee summary.
 * It then rewrites the ReportTittle row for the chosen branch and refills the title and company
 * bindings, so a report shown later through pvtemplagridbtn_Click reads current values. Every
 * database access takes its connection string from the text of DTConText on Form1, and two
 * admin-only buttons blank one field of the current report row and save it.
 */
using System;
using System.Data;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using System.Data.SqlClient;
using System.IO;
using System.Runtime.CompilerServices;
using DordaFen.My;
using Microsoft.VisualBasic;

namespace DordaFen
{
    public partial class ZReportFrm
    {
        /// <summary>
        /// Rebuilds each summary in four steps: clear it, copy in keys, drop duplicate keys, then
        /// total. The mode, bank and credit blocks differ only in the columns read: key 7 with
        /// amount 4, key 8 with amount 5, and key 9 with amount 6, from both source grids. Every
        /// block relies on a grid's CurrentRow following its binding source's position, so AddNew,
        /// MoveFirst and MoveNext decide which row each cell write lands in.
        /// </summary>
        private void SummaryBTN_Click(object sender, EventArgs e)
        {
            int g1, g, lastRow, row, k, k1, a, df, b;
            string SalesTotal, ReturnTotal;

            // Clears the old mode summary: g1 is RowCount + 1, so the loop runs RowCount times and
            // removes the current row each time; with zero rows the step is skipped.
            if ((MOPSummaryDataGridView.RowCount != Conversion.Val("0")))
            {
                g1 = checked(MOPSummaryDataGridView.RowCount + 1);
                MOPSummaryBindingSource.MoveFirst();
                for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
                {
                    MOPSummaryBindingSource.RemoveCurrent();
                    MOPSummaryBindingSource.MoveNext();
                }
            }

            // Appends one row per TransactionSingleTBLDataGridView row with its key from column 7;
            // AddNew makes the new row current, which is why CurrentRow receives the values.
            // Column 1 written here is overwritten later by the total.
            lastRow = checked(TransactionSingleTBLDataGridView.RowCount - 1);
            for (row = 0; row <= lastRow; row = checked(row + 1))
            {
                MOPSummaryBindingSource.AddNew();
                MOPSummaryDataGridView.CurrentRow.Cells[0].Value = TransactionSingleTBLDataGridView.Rows[row].Cells[7].Value; // MOP
                MOPSummaryDataGridView.CurrentRow.Cells[1].Value = TransactionSingleTBLDataGridView.Rows[row].Cells[4].Value;
            }

            // Does the same for each DataGridView1 row, so a key found only in that grid still
            // gets its own summary row.
            lastRow = checked(DataGridView1.RowCount - 1);
            for (row = 0; row <= lastRow; row = checked(row + 1))
            {
                MOPSummaryBindingSource.AddNew();
                MOPSummaryDataGridView.CurrentRow.Cells[0].Value = DataGridView1.Rows[row].Cells[7].Value;
                MOPSummaryDataGridView.CurrentRow.Cells[1].Value = DataGridView1.Rows[row].Cells[4].Value;
            }

            // Removes duplicate keys by walking from the last row upward and dropping a row when
            // any earlier row has an equal key, which keeps the first occurrence. Example: keys
            // Cash, Card, Cash; at k = 2 the match at a = 0 removes row 2, k = 1 finds nothing,
            // and k = 0 has no earlier rows, leaving Cash, Card. Walking downward keeps the
            // indexes below k valid after a removal.
            for (k = checked(MOPSummaryDataGridView.Rows.Count - 1); k >= 0; k = checked(k - 1))
            {
                k1 = checked(k - 1);
                for (a = k1; a >= 0; a = checked(a - 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(MOPSummaryDataGridView.Rows[k].Cells[0].Value, MOPSummaryDataGridView.Rows[a].Cells[0].Value, false))
                    {
                        MOPSummaryDataGridView.Rows.RemoveAt(k);
                        break;
                    }
                }
            }

            // Walks the distinct keys from the first row and totals each one over both source
            // grids.
            g1 = checked(MOPSummaryDataGridView.RowCount + 1);
            MOPSummaryBindingSource.MoveFirst();
            for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
            {
                // The total starts as the string "0" and is re-added for each matching row through
                // Operators.AddObject, so with numeric cells Cash rows of 10 and 20 give "30" in
                // column 1. Keys are compared with binary comparison, so text keys must match
                // exactly, case included.
                SalesTotal = Conversions.ToString(0);
                df = checked(TransactionSingleTBLDataGridView.RowCount - 1);
                for (b = 0; b <= df; b = checked(b + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionSingleTBLDataGridView.Rows[b].Cells[7].Value, MOPSummaryDataGridView.CurrentRow.Cells[0].Value, false))
                        SalesTotal = Conversions.ToString(Operators.AddObject(SalesTotal, TransactionSingleTBLDataGridView.Rows[b].Cells[4].Value));
                }
                MOPSummaryDataGridView.CurrentRow.Cells[1].Value = SalesTotal;

                // Column 2 gets the matching total from DataGridView1; a key with no rows there
                // keeps "0".
                ReturnTotal = Conversions.ToString(0);
                df = checked(DataGridView1.RowCount - 1);
                for (b = 0; b <= df; b = checked(b + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(DataGridView1.Rows[b].Cells[7].Value, MOPSummaryDataGridView.CurrentRow.Cells[0].Value, false))
                        ReturnTotal = Conversions.ToString(Operators.AddObject(ReturnTotal, DataGridView1.Rows[b].Cells[4].Value));
                }
                MOPSummaryDataGridView.CurrentRow.Cells[2].Value = ReturnTotal;
                // MoveNext must come after both writes, because both go through CurrentRow.
                MOPSummaryBindingSource.MoveNext();
            }

            // Repeats the mode block for bank keys, reading key column 8 and amount column 5.
            if ((MOPBankSummaryDataGridView.RowCount != Conversion.Val("0")))
            {
                g1 = checked(MOPBankSummaryDataGridView.RowCount + 1);
                MOPBankSummaryBindingSource.MoveFirst();
                for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
                {
                    MOPBankSummaryBindingSource.RemoveCurrent();
                    MOPBankSummaryBindingSource.MoveNext();
                }
            }

            lastRow = checked(TransactionSingleTBLDataGridView.RowCount - 1);
            for (row = 0; row <= lastRow; row = checked(row + 1))
            {
                MOPBankSummaryBindingSource.AddNew();
                MOPBankSummaryDataGridView.CurrentRow.Cells[0].Value = TransactionSingleTBLDataGridView.Rows[row].Cells[8].Value;
                MOPBankSummaryDataGridView.CurrentRow.Cells[1].Value = TransactionSingleTBLDataGridView.Rows[row].Cells[5].Value;
            }

            lastRow = checked(DataGridView1.RowCount - 1);
            for (row = 0; row <= lastRow; row = checked(row + 1))
            {
                MOPBankSummaryBindingSource.AddNew();
                MOPBankSummaryDataGridView.CurrentRow.Cells[0].Value = DataGridView1.Rows[row].Cells[8].Value;
                MOPBankSummaryDataGridView.CurrentRow.Cells[1].Value = DataGridView1.Rows[row].Cells[5].Value;
            }

            for (k = checked(MOPBankSummaryDataGridView.Rows.Count - 1); k >= 0; k = checked(k - 1))
            {
                k1 = checked(k - 1);
                for (a = k1; a >= 0; a = checked(a - 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(MOPBankSummaryDataGridView.Rows[k].Cells[0].Value, MOPBankSummaryDataGridView.Rows[a].Cells[0].Value, false))
                    {
                        MOPBankSummaryDataGridView.Rows.RemoveAt(k);
                        break;
                    }
                }
            }

            g1 = checked(MOPBankSummaryDataGridView.RowCount + 1);
            MOPBankSummaryBindingSource.MoveFirst();
            for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
            {
                SalesTotal = Conversions.ToString(0);
                df = checked(TransactionSingleTBLDataGridView.RowCount - 1);
                for (b = 0; b <= df; b = checked(b + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionSingleTBLDataGridView.Rows[b].Cells[8].Value, MOPBankSummaryDataGridView.CurrentRow.Cells[0].Value, false))
                        SalesTotal = Conversions.ToString(Operators.AddObject(SalesTotal, TransactionSingleTBLDataGridView.Rows[b].Cells[5].Value));
                }
                MOPBankSummaryDataGridView.CurrentRow.Cells[1].Value = SalesTotal;

                ReturnTotal = Conversions.ToString(0);
                df = checked(DataGridView1.RowCount - 1);
                for (b = 0; b <= df; b = checked(b + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(DataGridView1.Rows[b].Cells[8].Value, MOPBankSummaryDataGridView.CurrentRow.Cells[0].Value, false))
                        ReturnTotal = Conversions.ToString(Operators.AddObject(ReturnTotal, DataGridView1.Rows[b].Cells[5].Value));
                }
                MOPBankSummaryDataGridView.CurrentRow.Cells[2].Value = ReturnTotal;
                MOPBankSummaryBindingSource.MoveNext();
            }

            // Repeats the mode block for credit keys, reading key column 9 and amount column 6.
            if ((MOPCreditSummaryDataGridView.RowCount != Conversion.Val("0")))
            {
                g1 = checked(MOPCreditSummaryDataGridView.RowCount + 1);
                MOPCreditSummaryBindingSource.MoveFirst();
                for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
                {
                    MOPCreditSummaryBindingSource.RemoveCurrent();
                    MOPCreditSummaryBindingSource.MoveNext();
                }
            }

            lastRow = checked(TransactionSingleTBLDataGridView.RowCount - 1);
            for (row = 0; row <= lastRow; row = checked(row + 1))
            {
                MOPCreditSummaryBindingSource.AddNew();
                MOPCreditSummaryDataGridView.CurrentRow.Cells[0].Value = TransactionSingleTBLDataGridView.Rows[row].Cells[9].Value;
                MOPCreditSummaryDataGridView.CurrentRow.Cells[1].Value = TransactionSingleTBLDataGridView.Rows[row].Cells[6].Value;
            }

            lastRow = checked(DataGridView1.RowCount - 1);
            for (row = 0; row <= lastRow; row = checked(row + 1))
            {
                MOPCreditSummaryBindingSource.AddNew();
                MOPCreditSummaryDataGridView.CurrentRow.Cells[0].Value = DataGridView1.Rows[row].Cells[9].Value;
                MOPCreditSummaryDataGridView.CurrentRow.Cells[1].Value = DataGridView1.Rows[row].Cells[6].Value;
            }

            for (k = checked(MOPCreditSummaryDataGridView.Rows.Count - 1); k >= 0; k = checked(k - 1))
            {
                k1 = checked(k - 1);
                for (a = k1; a >= 0; a = checked(a - 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(MOPCreditSummaryDataGridView.Rows[k].Cells[0].Value, MOPCreditSummaryDataGridView.Rows[a].Cells[0].Value, false))
                    {
                        MOPCreditSummaryDataGridView.Rows.RemoveAt(k);
                        break;
                    }
                }
            }

            g1 = checked(MOPCreditSummaryDataGridView.RowCount + 1);
            MOPCreditSummaryBindingSource.MoveFirst();
            for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
            {
                SalesTotal = Conversions.ToString(0);
                df = checked(TransactionSingleTBLDataGridView.RowCount - 1);
                for (b = 0; b <= df; b = checked(b + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(TransactionSingleTBLDataGridView.Rows[b].Cells[9].Value, MOPCreditSummaryDataGridView.CurrentRow.Cells[0].Value, false))
                        SalesTotal = Conversions.ToString(Operators.AddObject(SalesTotal, TransactionSingleTBLDataGridView.Rows[b].Cells[6].Value));
                }
                MOPCreditSummaryDataGridView.CurrentRow.Cells[1].Value = SalesTotal;

                ReturnTotal = Conversions.ToString(0);
                df = checked(DataGridView1.RowCount - 1);
                for (b = 0; b <= df; b = checked(b + 1))
                {
                    if (Operators.ConditionalCompareObjectEqual(DataGridView1.Rows[b].Cells[9].Value, MOPCreditSummaryDataGridView.CurrentRow.Cells[0].Value, false))
                        ReturnTotal = Conversions.ToString(Operators.AddObject(ReturnTotal, DataGridView1.Rows[b].Cells[6].Value));
                }
                MOPCreditSummaryDataGridView.CurrentRow.Cells[2].Value = ReturnTotal;
                MOPCreditSummaryBindingSource.MoveNext();
            }

            // The employee summary is cleared the same way and then filled from the three finished
            // summaries, so this step has to run after all three totals.
            if ((MOPEmployeeSummaryDataGridView.RowCount != Conversion.Val("0")))
            {
                g1 = checked(MOPEmployeeSummaryDataGridView.RowCount + 1);
                MOPEmployeeSummaryBindingSource.MoveFirst();
                for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
                {
                    MOPEmployeeSummaryBindingSource.RemoveCurrent();
                    MOPEmployeeSummaryBindingSource.MoveNext();
                }
            }

            g1 = checked(MOPSummaryDataGridView.RowCount + 1);
            MOPSummaryBindingSource.MoveFirst();
            for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
            {
                // Copies the key and both totals of each mode row unless its key is exactly
                // "<Default>"; the bank and credit loops below append to the same summary, so a
                // key present in several summaries appears once per summary.
                if (Operators.ConditionalCompareObjectNotEqual(MOPSummaryDataGridView.CurrentRow.Cells[0].Value, "<Default>", false))
                {
                    MOPEmployeeSummaryBindingSource.AddNew();
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[0].Value = MOPSummaryDataGridView.CurrentRow.Cells[0].Value;
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[1].Value = MOPSummaryDataGridView.CurrentRow.Cells[1].Value;
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[2].Value = MOPSummaryDataGridView.CurrentRow.Cells[2].Value;
                }
                MOPSummaryBindingSource.MoveNext();
            }

            g1 = checked(MOPBankSummaryDataGridView.RowCount + 1);
            MOPBankSummaryBindingSource.MoveFirst();
            for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
            {
                if (Operators.ConditionalCompareObjectNotEqual(MOPBankSummaryDataGridView.CurrentRow.Cells[0].Value, "<Default>", false))
                {
                    MOPEmployeeSummaryBindingSource.AddNew();
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[0].Value = MOPBankSummaryDataGridView.CurrentRow.Cells[0].Value;
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[1].Value = MOPBankSummaryDataGridView.CurrentRow.Cells[1].Value;
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[2].Value = MOPBankSummaryDataGridView.CurrentRow.Cells[2].Value;
                }
                MOPBankSummaryBindingSource.MoveNext();
            }

            g1 = checked(MOPCreditSummaryDataGridView.RowCount + 1);
            MOPCreditSummaryBindingSource.MoveFirst();
            for (g = 1; g < Conversion.Val(g1); g = checked(g + 1))
            {
                if (Operators.ConditionalCompareObjectNotEqual(MOPCreditSummaryDataGridView.CurrentRow.Cells[0].Value, "<Default>", false))
                {
                    MOPEmployeeSummaryBindingSource.AddNew();
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[0].Value = MOPCreditSummaryDataGridView.CurrentRow.Cells[0].Value;
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[1].Value = MOPCreditSummaryDataGridView.CurrentRow.Cells[1].Value;
                    MOPEmployeeSummaryDataGridView.CurrentRow.Cells[2].Value = MOPCreditSummaryDataGridView.CurrentRow.Cells[2].Value;
                }
                MOPCreditSummaryBindingSource.MoveNext();
            }

            // Stamps both pickers with the current time; their Text, not their Value, goes into
            // ReportGeneratedAt, so the pickers' display formats shape the stored text.
            generatedatpicker.Value = System.DateTime.Now;
            reportgeneratedtime.Value = System.DateTime.Now;
            // Each ReportTittle update opens conRT, runs one UPDATE for the branch in
            // BranchCombo.Text and closes it again. When no row has that RptBranch the update
            // changes nothing and raises no error.
            conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if ((conRT.State == ConnectionState.Open))
                conRT.Close();
            conRT.Open();
            cmdRT = conRT.CreateCommand();
            cmdRT.CommandType = CommandType.Text;
            cmdRT.CommandText = "Update ReportTittle SET RptTittle = 'Z-Report' where RptBranch = @RptBranch";
            cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
            cmdRT.ExecuteNonQuery();
            conRT.Close();

            conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if ((conRT.State == ConnectionState.Open))
                conRT.Close();
            conRT.Open();
            cmdRT = conRT.CreateCommand();
            cmdRT.CommandType = CommandType.Text;
            cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = '' where RptBranch = @RptBranch";
            cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
            cmdRT.ExecuteNonQuery();
            conRT.Close();

            // Built as the label, the date picker's text, a space and the time picker's text.
            string ReportGeneratedAtValue = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;

            conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if ((conRT.State == ConnectionState.Open))
                conRT.Close();
            conRT.Open();
            cmdRT = conRT.CreateCommand();
            cmdRT.CommandType = CommandType.Text;
            // The generated-at text is passed as a parameter, so quotes or other characters in it
            // need no escaping.
            cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch";
            cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", ReportGeneratedAtValue);
            cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
            cmdRT.ExecuteNonQuery();
            conRT.Close();

            conRT.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if ((conRT.State == ConnectionState.Open))
                conRT.Close();
            conRT.Open();
            cmdRT = conRT.CreateCommand();
            cmdRT.CommandType = CommandType.Text;
            // OpeningBalance is written as the text '0' for the branch.
            cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch";
            cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
            cmdRT.ExecuteNonQuery();
            conRT.Close();

            // Refills the ReportTittle table so the rows just updated are read back, then filters
            // the company and title bindings to the branch in cell 3 of the selected report row.
            // Single quotes are doubled so a branch name containing one stays inside the filter
            // literal. The updates above used BranchCombo.Text, so the filtered title row carries
            // the new values only when both name the same branch.
            ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
            CompanyTBLBindingSource.Filter = Conversions.ToString("ComBranch = '" + ZPOSReportDataGridView.CurrentRow.Cells[3].Value.ToString().Replace("'", "''") + "'");
            ReportTittleBindingSource.Filter = Conversions.ToString("RptBranch = '" + ZPOSReportDataGridView.CurrentRow.Cells[3].Value.ToString().Replace("'", "''") + "'");
        }

        private void PrintBtn_Click_1(object sender, EventArgs e)
        {
        }



        /// <summary>
        /// Loads ZPOSReport rows for the range typed in the two tool strip boxes, passed as text;
        /// any exception is shown as its message and not rethrown.
        /// </summary>
        private void FillByDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                ZPOSReportTableAdapter.FillByDateRange(DordaFenDBDataSet.ZPOSReport, ZdateToolStripTextBox2.Text, Zdate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(ex.Message);
            }

        }

        /// <summary>
        /// Stretches RectangleShape2 over the whole form from its top-left corner each time the
        /// form becomes active.
        /// </summary>
        private void ZReportFrm_Activated(object sender, EventArgs e)
        {
            RectangleShape2.Width = this.Width;
            RectangleShape2.Height = this.Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }

        /// <summary>
        /// Loads reports between FromDT and ToDT, passing the picker values converted to strings,
        /// then chooses a filter from the two checkboxes. AllCheck means all branches and CheckBox1
        /// means all users, matching the combos they hide: both checked removes the filter, neither
        /// checked filters on branch and user, and one checked filters only on the other field.
        /// </summary>
        private void SearchBtn_Click(object sender, EventArgs e)
        {
            ZPOSReportTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            ZPOSReportTableAdapter.FillByDateRange(DordaFenDBDataSet.ZPOSReport, Conversions.ToString(FromDT.Value), Conversions.ToString(ToDT.Value));

            // With both checked the table is loaded again and any filter left by an earlier search
            // is removed, so every row in range shows.
            if (AllCheck.Checked & CheckBox1.Checked)
            {
                ZPOSReportTableAdapter.FillByDateRange(DordaFenDBDataSet.ZPOSReport, Conversions.ToString(FromDT.Value), Conversions.ToString(ToDT.Value));
                ZPOSReportBindingSource.RemoveFilter();
            }

            // Single quotes in the combo texts are doubled so names containing one stay inside the
            // filter literals.
            if (!AllCheck.Checked & !CheckBox1.Checked)
                ZPOSReportBindingSource.Filter = "ZBranch = '" + BranchCombo.Text.Replace("'", "''") + "'and ZUser ='" + UserCmb.Text.Replace("'", "''") + "'";

            if (AllCheck.Checked & !CheckBox1.Checked)
                ZPOSReportBindingSource.Filter = "ZUser = '" + UserCmb.Text.Replace("'", "''") + "'";

            if (!AllCheck.Checked & CheckBox1.Checked)
                ZPOSReportBindingSource.Filter = "ZBranch = '" + BranchCombo.Text.Replace("'", "''") + "'";

        }

        private void ZPOSReportDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        /// <summary>
        /// Each time a cell is entered, loads the current report row's transactions through
        /// FillByBranchUserShiftDate, passing cells 3, 1 and 2 and then cell 0 for both of the last
        /// two arguments. Two binding sources over the same table split them by MSVoucherType into
        /// 'Sales' and 'Sales Return', and SummaryBTN_Click then rebuilds the summaries, so every
        /// cell entered costs a query, the summary rebuild and its four ReportTittle updates.
        /// </summary>
        private void ZPOSReportDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            TransactionSingleTBLTableAdapter.FillByBranchUserShiftDate(DordaFenDBDataSet.TransactionSingleTBL, Conversions.ToString(ZPOSReportDataGridView.CurrentRow.Cells[3].Value), Conversions.ToString(ZPOSReportDataGridView.CurrentRow.Cells[1].Value), Conversions.ToString(ZPOSReportDataGridView.CurrentRow.Cells[2].Value), Conversions.ToString(ZPOSReportDataGridView.CurrentRow.Cells[0].Value), Conversions.ToString(ZPOSReportDataGridView.CurrentRow.Cells[0].Value));
            TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'";
            TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'";

            // Passes this event's sender and arguments through; SummaryBTN_Click does not read
            // either.
            SummaryBTN_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// With a template chosen, records its name and shows the .rdlc of the same name in
        /// ReportViewer1 in place of the transaction grid; with an empty name only a message box
        /// appears.
        /// </summary>
        private void pvtemplagridbtn_Click(object sender, EventArgs e)
        {
            string index;

            if (Operators.CompareString(templates.Text, "", false) == 0)
            {
                Interaction.MsgBox("Please select a template", MsgBoxStyle.OkOnly);
            }
            else
            {
                // Deleting the file first and then opening the writer in append mode leaves it
                // holding only the template name and a line break. It is written under the
                // application directory, while the report path below is built from
                // Environment.CurrentDirectory, so the two paths are resolved from different
                // bases.
                index = MyProject.Application.Info.DirectoryPath;
                var templateFile = index + @"\Z-Report.dll";
                string targetFile = templateFile;
                if (File.Exists(targetFile))
                {
                    File.Delete(targetFile);
                }
                var writer = MyProject.Computer.FileSystem.OpenTextFileWriter(templateFile, true);
                writer.WriteLine(templates.Text);
                writer.Close();
                TransactionSingleTBLDataGridView.Visible = false;
                ReportViewer1.Visible = true;
                ReportViewer1.Dock = DockStyle.Fill;
                // Example: a template named Daily resolves to
                // Templates\Reports\Z-Report\Daily.rdlc under the current directory.
                ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + @"\Templates\Reports\Z-Report\" + templates.Text + ".rdlc";
                ReportViewer1.RefreshReport();
            }
        }

        /// <summary>
        /// Hiding BranchCombo marks the all-branches case in SearchBtn_Click; the combo keeps its
        /// text, which SummaryBTN_Click still uses for the ReportTittle updates.
        /// </summary>
        private void AllCheck_CheckedChanged(object sender, EventArgs e)
        {
            if (AllCheck.Checked)
                BranchCombo.Visible = false;
            else
            {
                BranchCombo.Visible = true;
            }
        }

        /// <summary>
        /// Hiding UserCmb marks the all-users case in SearchBtn_Click.
        /// </summary>
        private void CheckBox1_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox1.Checked)
                UserCmb.Visible = false;
            else
            {
                UserCmb.Visible = true;
            }
        }

        /// <summary>
        /// Only when the role label on MdiMainFrm reads exactly "Admin" (binary comparison, so case
        /// counts) is cell 9 of the current report row blanked and saved. Validate commits the
        /// focused control's edit, EndEdit pushes the row edit into DordaFenDBDataSet, and only
        /// then can Update see the change and write it to the database.
        /// </summary>
        private void Button5_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.UserRollLbl.Text, "Admin", false) == 0)
            {
                ZPOSReportDataGridView.CurrentRow.Cells[9].Value = "";
                Validate();
                ZPOSReportBindingSource.EndEdit();
                ZPOSReportTableAdapter.Update(DordaFenDBDataSet);
                Interaction.MsgBox("Tender open alloved.", MsgBoxStyle.OkOnly);
            }
            else
            {
                Interaction.MsgBox("Admin Only", MsgBoxStyle.OkOnly);
            }

        }

        /// <summary>
        /// Works like Button5_Click but blanks cell 10 and reports that tender close is allowed.
        /// </summary>
        private void Button6_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.UserRollLbl.Text, "Admin", false) == 0)
            {
                ZPOSReportDataGridView.CurrentRow.Cells[10].Value = "";
                Validate();
                ZPOSReportBindingSource.EndEdit();
                ZPOSReportTableAdapter.Update(DordaFenDBDataSet);
                Interaction.MsgBox("Tender close alloved.", MsgBoxStyle.OkOnly);
            }
            else
            {
                Interaction.MsgBox("Admin Only", MsgBoxStyle.OkOnly);
            }
        }
    }
}
