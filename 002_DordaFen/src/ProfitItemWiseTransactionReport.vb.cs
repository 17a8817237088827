/*
 * Builds a filtered profit report for the selected voucher type over a date range. It totals the
 * grid's columns into summary boxes, and lets the user print the report through a chosen template,
 * export it, or open a row's voucher. The main button checks the user's permission and stores
 * report header text for the branch. It then loads and filters transactions, sums the filtered
 * grid rows and formats the totals. Last it applies saved column settings and, when enabled, the
 * extra computed columns. Other handlers swap between the grid and report viewer panels and open
 * related forms by their default instances.
 */
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ProfitItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Does everything in a fixed order: permission check, header save, data load, row filter,
        /// totals, formatting, column visibility. The totals read grid rows, so they only reflect
        /// the filter if it is set before the summing loops run.
        /// </summary>
        private void Button111_Click(object sender, EventArgs e)
        {
            pvtittle.Text     = VoucherCmb.Text + " Profit Analysis";
            // The connection string comes from the main form's text box on every click. The
            // connection is then reopened from a closed state so the lookup below uses the current
            // string.
            con21.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open)
            {
                con21.Close();
            }

            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            // Looks up this user's view setting for the fixed 'Sales Profit Analysis' entry. If no
            // row comes back, ViewTxt keeps whatever value it held from an earlier click.
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Sales Profit Analysis'";
            cmd21.Parameters.AddWithValue("@PerUserName", MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.ExecuteNonQuery();
            var reader = cmd21.ExecuteReader();
            if (reader.Read())
            {
                ViewTxt.Text = reader[0].ToString();
            }

            con21.Close();

            // Only the exact, case-sensitive value "Block" denies access. Any other value,
            // including an empty one, lets the report run.
            if (Operators.CompareString(ViewTxt.Text, "Block", false) == 0)
            {
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly);
            }
            else
            {
            // For "Stock Transfer" the source branch (ComboBox1) and the destination (ComboBox4)
            // must differ. Both comparisons are evaluated because & is not short-circuiting, but
            // the result is the same as with &&.
            if (Operators.CompareString(VoucherCmb.Text, "Stock Transfer", false) == 0 & Operators.CompareString(ComboBox1.Text, ComboBox4.Text, false) == 0)
            {
                Interaction.MsgBox("Error : Same Branch and destination Branch.", MsgBoxStyle.OkOnly);
            }
            else
            {
                Cursor = Cursors.WaitCursor;
                // Both pickers are set to now only so that their Text, in their own display
                // formats, can be read into the "Report Generated At" label below.
                generatedatpicker.Value = DateTime.Now;
                reportgeneratedtime.Value = DateTime.Now;
                pvtittle.Text = VoucherCmb.Text + " Profit Analysis";
            Text = VoucherCmb.Text + " Profit Analysis";

                pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;

                pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;
                ReportTittleTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle);
                // Narrows the header table to the selected branch. The cell writes below go into
                // the grid's current row, so a header row for that branch must exist or CurrentRow
                // is null.
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text + "'";
                ReportTittleDataGridView.CurrentRow.Cells[2].Value = pvtittle.Text;
                ReportTittleDataGridView.CurrentRow.Cells[3].Value = pvdatebetween.Text;
                ReportTittleDataGridView.CurrentRow.Cells[4].Value = pvrptgenat.Text;
                // Validate and EndEdit commit the pending cell edits to the data set before Update
                // writes the changed header row back to the database.
                Validate();
                ReportTittleBindingSource.EndEdit();
                ReportTittleTableAdapter.Update(DordaFenDBDataSet);
                TransactionsTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                // The two picker values are passed as text produced by Conversions.ToString, not
                // as DateTime values.
                TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(DordaFenDBDataSet.TransactionsTBL, VoucherCmb.Text, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
                CompanyTBLTableAdapter.Connection.ConnectionString = MyProject.Forms.Form1.DTConText.Text;
                CompanyTBLTableAdapter.Fill(DordaFenDBDataSet.CompanyTBL);
                CompanyTBLBindingSource.Filter = "ComBranch = '" + ComboBox1.Text + "'";
                ReportTittleBindingSource.Filter = "RptBranch = '" + ComboBox1.Text + "'";
                // The four filter strings differ only in two clauses. MBranch is kept when a
                // single branch is chosen, and MProcessStatus is added when a status is chosen.
                // Each "Like '%x'" matches values ending in x, so an empty combo gives '%' and
                // matches any non-null value. The last clause, '%x%', matches x anywhere. Doubling
                // apostrophes keeps a typed quote inside its string literal.
                if (allbranchcheck.Checked == false)
                {
                    if (Operators.CompareString(StatusCombo.Text, "", false) == 0)
                    {
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text.Replace("'", "''") + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                    else
                    {
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text.Replace("'", "''") + "'and MBranch ='" + ComboBox1.Text.Replace("'", "''") + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                }

                // This is a separate if rather than an else. Because Checked is either true or
                // false, exactly one of the two blocks sets the filter.
                if (allbranchcheck.Checked == true)
                {
                    if (Operators.CompareString(StatusCombo.Text, "", false) == 0)
                    {
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text.Replace("'", "''") + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                    else
                    {
                        TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'and MDate <='" + DateTimePicker2.Text + "'and MVoucherName ='" + VoucherCmb.Text.Replace("'", "''") + "'and MMop Like '%" + ComboBox5.Text.Replace("'", "''") + "'and MProcessStatus ='" + StatusCombo.Text.Replace("'", "''") + "'and MUser Like '%" + ComboBox3.Text.Replace("'", "''") + "'and MItemCode Like '%" + ComboBox2.Text.Replace("'", "''") + "'and MCategory Like '%" + CategoryCombo.Text.Replace("'", "''") + "'and MTaxClass Like '%" + TaxClassCombo.Text.Replace("'", "''") + "'and MParty Like '%" + PartyCmb.Text.Replace("'", "''") + "'and MSection Like '%" + Secton2cmb.Text.Replace("'", "''") + "'and MPriceList Like '%" + priselistcmb2.Text.Replace("'", "''") + "'and MEmployee Like '%" + EmployeeConsoleCmb.Text.Replace("'", "''") + "%'";
                    }
                }

                pvtittle.Visible = true;
                TransactionsTBLDataGridView.Visible = true;
                ReportViewer1.Visible = false;
                TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                Panel9.Visible = true;
                Panel12.Visible = true;
                Panel3.Visible = false;
                Panel9.Visible = true;
                Panel6.Visible = true;
                logopnl.Visible = false;
                pvdatebetween.Visible = true;
                pvrptgenat.Visible = true;
                // Each running total is kept as text and added back with late-bound addition. A
                // string plus a number is added as numbers, so "0" + 12 gives 12, then "12" + 3.5
                // gives 15.5. With no rows the last index is -1, the loop never runs, and the
                // total stays "0".
                string qtySum = Conversions.ToString(0);
                int qtyLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int qtyRow;
                for (qtyRow = 0; qtyRow <= qtyLastRow; qtyRow = checked(qtyRow + 1))
                {
                    // The column 27 total goes to qtytxt. Each following loop repeats the same
                    // pattern for one fixed column index, so the indexes must match the grid's
                    // column order.
                    qtySum = Conversions.ToString(Operators.AddObject(qtySum, TransactionsTBLDataGridView.Rows[qtyRow].Cells[27].Value));
                }

                qtytxt.Text = qtySum;
                string sgstSum = Conversions.ToString(0);
                int sgstLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int sgstRow;
                for (sgstRow = 0; sgstRow <= sgstLastRow; sgstRow = checked(sgstRow + 1))
                {
                    sgstSum = Conversions.ToString(Operators.AddObject(sgstSum, TransactionsTBLDataGridView.Rows[sgstRow].Cells[35].Value));
                }

                sgst.Text = sgstSum;
                string cgstSum = Conversions.ToString(0);
                int cgstLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int cgstRow;
                for (cgstRow = 0; cgstRow <= cgstLastRow; cgstRow = checked(cgstRow + 1))
                {
                    cgstSum = Conversions.ToString(Operators.AddObject(cgstSum, TransactionsTBLDataGridView.Rows[cgstRow].Cells[37].Value));
                }

                cgst.Text = cgstSum;
                string igstSum = Conversions.ToString(0);
                int igstLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int igstRow;
                for (igstRow = 0; igstRow <= igstLastRow; igstRow = checked(igstRow + 1))
                {
                    igstSum = Conversions.ToString(Operators.AddObject(igstSum, TransactionsTBLDataGridView.Rows[igstRow].Cells[39].Value));
                }

                igsttxt.Text = igstSum;
                string cessSum = Conversions.ToString(0);
                int cessLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int cessRow;
                for (cessRow = 0; cessRow <= cessLastRow; cessRow = checked(cessRow + 1))
                {
                    cessSum = Conversions.ToString(Operators.AddObject(cessSum, TransactionsTBLDataGridView.Rows[cessRow].Cells[41].Value));
                }

                cesstxt.Text = cessSum;
                string grandTotalSum = Conversions.ToString(0);
                int grandTotalLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int grandTotalRow;
                for (grandTotalRow = 0; grandTotalRow <= grandTotalLastRow; grandTotalRow = checked(grandTotalRow + 1))
                {
                    grandTotalSum = Conversions.ToString(Operators.AddObject(grandTotalSum, TransactionsTBLDataGridView.Rows[grandTotalRow].Cells[42].Value));
                }

                grandtotaltxt.Text = grandTotalSum;
                string discountSum = Conversions.ToString(0);
                int discountLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int discountRow;
                for (discountRow = 0; discountRow <= discountLastRow; discountRow = checked(discountRow + 1))
                {
                    discountSum = Conversions.ToString(Operators.AddObject(discountSum, TransactionsTBLDataGridView.Rows[discountRow].Cells[43].Value));
                }

                discoundtxt.Text = discountSum;
                string taxableSum = Conversions.ToString(0);
                int taxableLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int taxableRow;
                for (taxableRow = 0; taxableRow <= taxableLastRow; taxableRow = checked(taxableRow + 1))
                {
                    taxableSum = Conversions.ToString(Operators.AddObject(taxableSum, TransactionsTBLDataGridView.Rows[taxableRow].Cells[44].Value));
                }

                taxabletxt.Text = taxableSum;
                string taxSum = Conversions.ToString(0);
                int taxLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int taxRow;
                for (taxRow = 0; taxRow <= taxLastRow; taxRow = checked(taxRow + 1))
                {
                    taxSum = Conversions.ToString(Operators.AddObject(taxSum, TransactionsTBLDataGridView.Rows[taxRow].Cells[45].Value));
                }

                taxtxt.Text = taxSum;
                string netSum = Conversions.ToString(0);
                int netLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int netRow;
                for (netRow = 0; netRow <= netLastRow; netRow = checked(netRow + 1))
                {
                    netSum = Conversions.ToString(Operators.AddObject(netSum, TransactionsTBLDataGridView.Rows[netRow].Cells[46].Value));
                }

                netamt.Text = netSum;
                string profitSum = Conversions.ToString(0);
                int profitLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                int profitRow;
                for (profitRow = 0; profitRow <= profitLastRow; profitRow = checked(profitRow + 1))
                {
                    // The column 51 total goes to ProfitTxt. It is taken before the optional
                    // columns 56 to 61 are filled, so those values are never part of any total.
                    profitSum = Conversions.ToString(Operators.AddObject(profitSum, TransactionsTBLDataGridView.Rows[profitRow].Cells[51].Value));
                }

                ProfitTxt.Text = profitSum;
                string nonTaxableSum = Conversions.ToString(0);
                int nonTaxableLastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
                for (int nonTaxableRow = 0; nonTaxableRow <= nonTaxableLastRow; nonTaxableRow = checked(nonTaxableRow + 1))
                {
                    nonTaxableSum = Conversions.ToString(Operators.AddObject(nonTaxableSum, TransactionsTBLDataGridView.Rows[nonTaxableRow].Cells[53].Value));
                }

                nontaxabletxt.Text = nonTaxableSum;
                // Runs before the formatting step, so Val reads the raw sums. For example, sgst 9,
                // cgst 9, igst 0 and cess 1 give 19.
                totalgst.Text      = Conversions.ToString(Conversion.Val(sgst.Text) + Conversion.Val(cgst.Text) + Conversion.Val(igsttxt.Text) + Conversion.Val(cesstxt.Text));
                // The main frame's text box supplies the format specifier. With "0.00", 1234.5
                // becomes "1234.50". With "N2" it becomes "1,234.50", and the comma removal on the
                // next line turns that into "1234.50".
                string numberFormat = "{0:" + MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                grandtotaltxt.Text = string.Format(numberFormat, Conversions.ToDouble(grandtotaltxt.Text));
                grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", string.Empty);
                discoundtxt.Text   = string.Format(numberFormat, Conversions.ToDouble(discoundtxt.Text));
                discoundtxt.Text   = discoundtxt.Text.Replace(",", string.Empty);
                taxabletxt.Text    = string.Format(numberFormat, Conversions.ToDouble(taxabletxt.Text));
                taxabletxt.Text    = taxabletxt.Text.Replace(",", string.Empty);
                nontaxabletxt.Text = string.Format(numberFormat, Conversions.ToDouble(nontaxabletxt.Text));
                nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", string.Empty);
                taxtxt.Text        = string.Format(numberFormat, Conversions.ToDouble(taxtxt.Text));
                taxtxt.Text        = taxtxt.Text.Replace(",", string.Empty);
                netamt.Text        = string.Format(numberFormat, Conversions.ToDouble(netamt.Text));
                netamt.Text        = netamt.Text.Replace(",", string.Empty);
                sgst.Text          = string.Format(numberFormat, Conversions.ToDouble(sgst.Text));
                sgst.Text          = sgst.Text.Replace(",", string.Empty);
                cgst.Text          = string.Format(numberFormat, Conversions.ToDouble(cgst.Text));
                cgst.Text          = cgst.Text.Replace(",", string.Empty);
                igsttxt.Text       = string.Format(numberFormat, Conversions.ToDouble(igsttxt.Text));
                igsttxt.Text       = igsttxt.Text.Replace(",", string.Empty);
                cesstxt.Text       = string.Format(numberFormat, Conversions.ToDouble(cesstxt.Text));
                cesstxt.Text       = cesstxt.Text.Replace(",", string.Empty);
                totalgst.Text      = string.Format(numberFormat, Conversions.ToDouble(totalgst.Text));
                totalgst.Text      = totalgst.Text.Replace(",", string.Empty);
                qtytxt.Text        = string.Format(numberFormat, Conversions.ToDouble(qtytxt.Text));
                qtytxt.Text        = qtytxt.Text.Replace(",", string.Empty);
                ProfitTxt.Text     = string.Format(numberFormat, Conversions.ToDouble(ProfitTxt.Text));
                ProfitTxt.Text     = ProfitTxt.Text.Replace(",", string.Empty);
                // Column visibility from the settings grid is applied after the totals. Calling
                // the optional handler afterwards makes columns 56 to 61 visible even if the
                // settings hid them.
                ColumnsBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                if (Operators.CompareString(ProfInclVATBtn.Text, "Enable", false) == 0)
                {
                    ProfInclVATBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }

                Cursor = Cursors.Default;
            }
            }
        }

        private void allbranchcheck_CheckedChanged(object sender, EventArgs e)
        {
            // Hides the branch picker while all branches are chosen. The main report then drops
            // its MBranch clause. The header and company filters and the voucher-opening branch
            // check still read ComboBox1.Text.
            if (allbranchcheck.Checked == true)
            {
                ComboBox1.Visible = false;
            }
            else
            {
                ComboBox1.Visible = true;
            }
        }

        private void Panel6_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Timer2_Tick(object sender, EventArgs e)
        {
            // Flips Label1 on each tick, so it blinks while Timer2 runs.
            if (Label1.Visible == true)
            {
                Label1.Visible = false;
            }
            else
            {
                Label1.Visible = true;
            }
        }

        private void pvtemplatescmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Picking any non-empty template stops the blinking and leaves the label hidden.
            if (Operators.CompareString(pvtemplatescmb.Text, "", false) != 0)
            {
                Timer2.Enabled = false;
                Label1.Visible = false;
            }
        }

        private void itemselection1_Click(object sender, EventArgs e)
        {
            // The two item-selection handlers differ only in the marker text written to the
            // product list's AddType box before it opens as a modal dialog.
            MyProject.Forms.ProductListFrm.AddType.Text = "ProfitItemWisecustom";
            MyProject.Forms.ProductListFrm.ShowDialog();
        }

        private void itemSelection2_Click(object sender, EventArgs e)
        {
            MyProject.Forms.ProductListFrm.AddType.Text = "ProfitItemWisecustom1";
            MyProject.Forms.ProductListFrm.ShowDialog();
        }

        private void PrintBtn_Click(object sender, EventArgs e)
        {
            // The .dll file is a plain text file written with a text writer. It is deleted first,
            // so opening it in append mode leaves just one line: the chosen template name.
            string appDirectory     = MyProject.Application.Info.DirectoryPath;
            string templateFile     = appDirectory + "\\SalesProfitItmRpt.dll";
            string existingFile     = templateFile;
            if (System.IO.File.Exists(existingFile))
            {
                System.IO.File.Delete(existingFile);
            }

            var writer = MyProject.Computer.FileSystem.OpenTextFileWriter(templateFile, append: true);
            writer.WriteLine(pvtemplatescmb.Text);
            writer.Close();
            // Swaps the panels so the report viewer fills the form and the grid and its summary
            // panels are hidden. The main report button switches them back.
            Panel9.Visible     = false;
            Panel12.Visible    = false;
            Panel3.Visible     = true;
            TransactionsTBLDataGridView.Visible = false;
            ReportViewer1.Visible               = true;
            ReportViewer1.Dock                  = DockStyle.Fill;
            // The .rdlc file is resolved under the process's current working directory, not the
            // application directory used for the file above. Its name is the combo text plus
            // ".rdlc".
            ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\SalesProfitItem\\" + pvtemplatescmb.Text + ".rdlc";
            ReportViewer1.RefreshReport();
        }

        private void ColumnsBtn_Click(object sender, EventArgs e)
        {
            // Column i of the report grid is governed by cell i of the settings grid's current
            // row. Only a value that reads "Show" after trimming, in any case, makes the column
            // visible. A null value, a missing row, or too few cells hides it. For example, a
            // 10-cell settings row hides columns 10 and above.
            int lastColumn = checked(TransactionsTBLDataGridView.Columns.Count - 1);
            for (int i = 0; i <= lastColumn; i = checked(i + 1))
            {
                object setting = null;
                if (CLTraItmRptDataGridView.CurrentRow != null && i < CLTraItmRptDataGridView.CurrentRow.Cells.Count)
                    setting = CLTraItmRptDataGridView.CurrentRow.Cells[i].Value;

                if (setting != null && setting.ToString().Trim().Equals("Show", StringComparison.OrdinalIgnoreCase))
                {
                    TransactionsTBLDataGridView.Columns[i].Visible = true;
                }
                else
                {
                    TransactionsTBLDataGridView.Columns[i].Visible = false;
                }
            }
        }

        private void ColumnBtn_Click(object sender, EventArgs e)
        {
            // Places the column-settings form over this one, with the same height, left and top,
            // and the width of TableLayoutPanel1. It is shown modelessly.
            MyProject.Forms.ItemWiseTransactonsShow.Height = Height;
            MyProject.Forms.ItemWiseTransactonsShow.Left = Left;
            MyProject.Forms.ItemWiseTransactonsShow.Top = Top;
            MyProject.Forms.ItemWiseTransactonsShow.Width = TableLayoutPanel1.Width;
            MyProject.Forms.ItemWiseTransactonsShow.Show();
        }

        private void TransactionsTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void TransactionsTBLDataGridView_DoubleClick(object sender, EventArgs e)
        {
            // Only one voucher can be open at a time in the shared MainTransaction2 instance.
            // While it is visible, double-clicks are refused.
            if (MyProject.Forms.MainTransaction2.Visible == true)
            {
                Interaction.MsgBox("Please close transaction voucher.", MsgBoxStyle.OkOnly);
            }
            else
            {
                // Vouchers can only be opened when the report's branch matches the logged-in
                // branch on the main frame. This holds even when ComboBox1 is hidden by the
                // all-branches option.
                if (Operators.CompareString(ComboBox1.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, false) == 0)
                {
                    WindowState = FormWindowState.Minimized;
                    MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                    MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                    MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                    MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                    // The form is shown before its title and cell 4 (the voucher number passed as
                    // TempVcno) are written. Anything that runs while the form is first shown sees
                    // the older text in those boxes.
                    MyProject.Forms.MainTransaction2.Show();
                    MyProject.Forms.MainTransaction2.TittleHead.Text = VoucherCmb.Text;
                    MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[4].Value);
                }
                else
                {
                    Interaction.MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly);
                }
            }
        }

        /// <summary>
        /// Works like the double-click path but returns early when no row is selected. It does not
        /// check whether a voucher form is already visible.
        /// </summary>
        private void Button18_Click(object sender, EventArgs e)
        {
            if (TransactionsTBLDataGridView.CurrentRow == null)
            {
                return;
            }
            if (Operators.CompareString(ComboBox1.Text, MyProject.Forms.MdiMainFrm.branchlbl.Text, false) == 0)
            {
                WindowState = FormWindowState.Minimized;
                MyProject.Forms.MainTransaction2.MdiParent = MyProject.Forms.MdiMainFrm;
                MyProject.Forms.MainTransaction2.Width = checked(MyProject.Forms.MdiMainFrm.Width - 75);
                MyProject.Forms.MainTransaction2.Height = checked(MyProject.Forms.MdiMainFrm.Height - 125);
                MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                MyProject.Forms.MainTransaction2.Show();
                MyProject.Forms.MainTransaction2.TittleHead.Text = VoucherCmb.Text;
                MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[4].Value);
            }
            else
            {
                Interaction.MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly);
            }
        }

        private void Panel8_Paint(object sender, PaintEventArgs e)
        {
        }

        /// <summary>
        /// For each grid row, column 56 is column 49 raised by column 26 percent, and column 58 is
        /// column 28 raised the same way. Columns 57 and 59 multiply these by column 27. Column 60
        /// is 58 minus 56, and column 61 is column 60 times column 27. For example, with 49 = 100,
        /// 28 = 150, 26 = 5 and 27 = 2, the results are 56 = 105, 58 = 157.5, 60 = 52.5 and 61 =
        /// 105.
        /// </summary>
        private void ProfInclVATBtn_Click(object sender, EventArgs e)
        {
            TransactionsTBLDataGridView.Columns[56].Visible = true;
            TransactionsTBLDataGridView.Columns[57].Visible = true;
            TransactionsTBLDataGridView.Columns[58].Visible = true;
            TransactionsTBLDataGridView.Columns[59].Visible = true;
            TransactionsTBLDataGridView.Columns[60].Visible = true;
            TransactionsTBLDataGridView.Columns[61].Visible = true;
            int row = 0;
            int lastRow = checked(TransactionsTBLDataGridView.RowCount - 1);
            row = 0;
            while (row <= lastRow)
            {
                // The values are late-bound object arithmetic on the cell values, and the results
                // are written back into the grid cells only, not into the bound data set columns'
                // totals.
                TransactionsTBLDataGridView.Rows[row].Cells[56].Value = Operators.AddObject(Operators.DivideObject(Operators.MultiplyObject(TransactionsTBLDataGridView.Rows[row].Cells[49].Value, TransactionsTBLDataGridView.Rows[row].Cells[26].Value), 100), TransactionsTBLDataGridView.Rows[row].Cells[49].Value);
                TransactionsTBLDataGridView.Rows[row].Cells[57].Value = Operators.MultiplyObject(TransactionsTBLDataGridView.Rows[row].Cells[56].Value, TransactionsTBLDataGridView.Rows[row].Cells[27].Value);
                TransactionsTBLDataGridView.Rows[row].Cells[58].Value = Operators.AddObject(Operators.DivideObject(Operators.MultiplyObject(TransactionsTBLDataGridView.Rows[row].Cells[28].Value, TransactionsTBLDataGridView.Rows[row].Cells[26].Value), 100), TransactionsTBLDataGridView.Rows[row].Cells[28].Value);
                TransactionsTBLDataGridView.Rows[row].Cells[59].Value = Operators.MultiplyObject(TransactionsTBLDataGridView.Rows[row].Cells[58].Value, TransactionsTBLDataGridView.Rows[row].Cells[27].Value);
                TransactionsTBLDataGridView.Rows[row].Cells[60].Value = Operators.SubtractObject(TransactionsTBLDataGridView.Rows[row].Cells[58].Value, TransactionsTBLDataGridView.Rows[row].Cells[56].Value);
                TransactionsTBLDataGridView.Rows[row].Cells[61].Value = Operators.MultiplyObject(TransactionsTBLDataGridView.Rows[row].Cells[60].Value, TransactionsTBLDataGridView.Rows[row].Cells[27].Value);
                row = checked(row + 1);
            }
        }

        private void ToExcel_Click(object sender, EventArgs e)
        {
            // Works on the transactions grid as it stands now, with the column visibility set by
            // ColumnsBtn_Click and ProfInclVATBtn_Click.
            ExportVisibleColumnsToExcel(TransactionsTBLDataGridView);
        }
    }
}
