/*
 * Runs the item-wise transaction report form's view, print, column and voucher-opening actions.
 * Button111_Click checks the user's view permission and writes the title, date range and
 * generated-at text into the branch's ReportTittle rows. It then reloads the typed dataset,
 * narrows the transaction grid with a binding-source filter built from the combo boxes, and sums
 * fixed grid columns into total boxes. Those totals are formatted with the main form's
 * decimal-place setting, and ColumnsBtn_Click then decides column visibility from the
 * configuration grid's current row. PrintBtn_Click swaps the grid for ReportViewer1 showing the
 * chosen RDLC template, and the double-click and Button18 handlers open the current voucher in
 * MainTransaction2, but only for the main form's branch.
 */
using Microsoft.VisualBasic; // For MsgBox, Conversion
using Microsoft.VisualBasic.CompilerServices; // For Operators, Conversions
using Microsoft.Reporting.WinForms;
using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Runs the grid view of the report. Each stage reads state the earlier stage left behind:
        /// the permission lookup fills ViewTxt, the ReportTittle updates must land before the table
        /// adapters refill, and the totals are read from the grid only after the filter is applied.
        /// </summary>
        private void Button111_Click(object sender, EventArgs e)
        {
            // The title is set first because the permission lookup is keyed on it. Picking "Sales"
            // in VoucherCmb looks up a PVoucher of "Sales Report".
            pvtittle.Text = VoucherCmb.Text + " Report";

            // The connection string comes from a text box on Form1, so every query here uses
            // whatever database that form currently names.
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            
            // SqlConnection.Open throws if the connection is already open, so a connection left
            // open by an earlier call is closed before reopening.
            if (con21.State == ConnectionState.Open)
                con21.Close();

            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = @PVoucher";
            cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            cmd21.Parameters.AddWithValue("@PVoucher", pvtittle.Text);
            
            cmd21.ExecuteNonQuery();
            SqlDataReader d = cmd21.ExecuteReader();
            
            // ViewTxt changes only when a permission row matches. With no row, it keeps the text
            // from the previous lookup.
            if (d.Read())
                ViewTxt.Text = d[0].ToString();
            
            con21.Close();

            // Access is refused only when the text is exactly "Block". Any other value, including
            // an empty string, lets the report run.
            if (ViewTxt.Text == "Block")
            {
                Interaction.MsgBox("User permission denied.");
            }
            else
            {
                // UI Visibility updates
                TransactionsTBLDataGridView.Visible = true;
                // The grid is shown and the viewer hidden before the branch check, so the grid
                // stays up even when the branch error message appears.
                ReportViewer1.Visible = false;
                TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                Panel3.Visible = false;
                Panel9.Visible = true;
                Panel12.Visible = true;

                // A stock transfer needs different source and destination branches. When ComboBox1
                // and ComboBox4 hold the same text, nothing is loaded.
                if (VoucherCmb.Text == "Stock Transfer" && ComboBox1.Text == ComboBox4.Text)
                {
                    Interaction.MsgBox("Error : Same Branch and destination Branch.");
                }
                else
                {
                    // The wait cursor is set back to Default at the end of this branch.
                    this.Cursor = Cursors.WaitCursor;
                    
                    // Both pickers are set to now so that their Text values can be combined into
                    // the generated-at line below.
                    generatedatpicker.Value = DateTime.Now;
                    reportgeneratedtime.Value = DateTime.Now;
                    pvtittle.Text = VoucherCmb.Text + " Report";
                    this.Text = VoucherCmb.Text + " Report Item Wise";
                    // The pickers' displayed Text is used, so the label follows the pickers'
                    // display format.
                    pvdatebetween.Text = "Date Between : " + DateTimePicker1.Text + " To " + DateTimePicker2.Text;
                    pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;

                    // 1. Update Report Title in Branch
                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    // Updates every ReportTittle row whose RptBranch equals ComboBox1's text. If
                    // no such row exists, the UPDATE changes nothing and the report header keeps
                    // its older values. This still applies when allbranchcheck hides ComboBox1,
                    // because its text is still used.
                    cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text);
                    cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    // 2. Update Date Range
                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    // Each of the four header updates opens, runs and closes conRT on its own,
                    // re-reading the same connection string each time.
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text);
                    cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    // 3. Update Gen Date
                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text);
                    cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    // 4. Update Opening Balance
                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open) conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    // The opening balance is always reset to the literal '0' for this report type.
                    cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@RptBranch", ComboBox1.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    // Fill DataSets
                    ReportTittleTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    // The fill must come after the four updates so the dataset holds the new
                    // title, date range and generated-at text.
                    ReportTittleTableAdapter.Fill(this.DordaFenDBDataSet.ReportTittle);

                    TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    // Loads rows using the voucher name and the two picker values converted to
                    // strings by Conversions.ToString. The binding-source filters below narrow
                    // these loaded rows further on the client side.
                    TransactionsTBLTableAdapter.FillByMVoucherNameDateRange(this.DordaFenDBDataSet.TransactionsTBL, 
                        VoucherCmb.Text, 
                        Conversions.ToString(DateTimePicker1.Value), 
                        Conversions.ToString(DateTimePicker2.Value));

                    CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    CompanyTBLTableAdapter.Fill(this.DordaFenDBDataSet.CompanyTBL);

                    // Company and header rows are limited to the selected branch. FilterText
                    // doubles quotes, so "Ram's" becomes 'Ram''s' in the filter.
                    CompanyTBLBindingSource.Filter = "ComBranch = '" + FilterText(ComboBox1.Text) + "'";
                    ReportTittleBindingSource.Filter = "RptBranch = '" + FilterText(ComboBox1.Text) + "'";

                    // Filter Logic
                    if (!allbranchcheck.Checked)
                    {
                        // An empty StatusCombo drops the MProcessStatus clause entirely. Otherwise
                        // the status must match exactly. Most other criteria use LIKE '%text',
                        // which matches values ending with the text, while the last one,
                        // MEmployee, gets '%text%'. An empty combo produces just '%', which
                        // matches any value.
                        if (StatusCombo.Text == "")
                            TransactionsTBLBindingSource.Filter =
                                "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text +
                                "' and MVoucherName ='" + FilterText(VoucherCmb.Text) + "' and MBranch ='" + FilterText(ComboBox1.Text) +
                                "' and MMop Like '%" + FilterText(ComboBox5.Text) + "' and MUser Like '%" + FilterText(ComboBox3.Text) +
                                "' and MItemCode Like '%" + FilterText(ComboBox2.Text) + "' and MCategory Like '%" + FilterText(CategoryCombo.Text) +
                                "' and MTaxClass Like '%" + FilterText(TaxClassCombo.Text) + "' and MParty Like '%" + FilterText(PartyCmb.Text) +
                                "' and MPriceList Like '%" + FilterText(priselistcmb2.Text) + "' and MSection Like '%" + FilterText(Secton2cmb.Text) +
                                "' and MEmployee Like '%" + FilterText(EmployeeConsoleCmb.Text) + "%'";
                        else
                            TransactionsTBLBindingSource.Filter =
                                "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text +
                                "' and MVoucherName ='" + FilterText(VoucherCmb.Text) + "' and MBranch ='" + FilterText(ComboBox1.Text) +
                                "' and MMop Like '%" + FilterText(ComboBox5.Text) + "' and MProcessStatus ='" + FilterText(StatusCombo.Text) +
                                "' and MUser Like '%" + FilterText(ComboBox3.Text) + "' and MItemCode Like '%" + FilterText(ComboBox2.Text) +
                                "' and MCategory Like '%" + FilterText(CategoryCombo.Text) + "' and MTaxClass Like '%" + FilterText(TaxClassCombo.Text) +
                                "' and MParty Like '%" + FilterText(PartyCmb.Text) + "' and MPriceList Like '%" + FilterText(priselistcmb2.Text) +
                                "' and MSection Like '%" + FilterText(Secton2cmb.Text) + "' and MEmployee Like '%" + FilterText(EmployeeConsoleCmb.Text) + "%'";
                    }

                    // With all branches checked, the same two filter shapes are used without the
                    // MBranch clause. This block runs after the one above, so whichever state
                    // applies sets the final filter.
                    if (allbranchcheck.Checked)
                    {
                        if (StatusCombo.Text == "")
                            TransactionsTBLBindingSource.Filter =
                                "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text +
                                "' and MVoucherName ='" + FilterText(VoucherCmb.Text) + "' and MMop Like '%" + FilterText(ComboBox5.Text) +
                                "' and MUser Like '%" + FilterText(ComboBox3.Text) + "' and MItemCode Like '%" + FilterText(ComboBox2.Text) +
                                "' and MCategory Like '%" + FilterText(CategoryCombo.Text) + "' and MTaxClass Like '%" + FilterText(TaxClassCombo.Text) +
                                "' and MParty Like '%" + FilterText(PartyCmb.Text) + "' and MPriceList Like '%" + FilterText(priselistcmb2.Text) +
                                "' and MSection Like '%" + FilterText(Secton2cmb.Text) + "' and MEmployee Like '%" + FilterText(EmployeeConsoleCmb.Text) + "%'";
                        else
                            TransactionsTBLBindingSource.Filter =
                                "MDate >= '" + DateTimePicker1.Text + "' and MDate <='" + DateTimePicker2.Text +
                                "' and MVoucherName ='" + FilterText(VoucherCmb.Text) + "' and MMop Like '%" + FilterText(ComboBox5.Text) +
                                "' and MProcessStatus ='" + FilterText(StatusCombo.Text) + "' and MUser Like '%" + FilterText(ComboBox3.Text) +
                                "' and MItemCode Like '%" + FilterText(ComboBox2.Text) + "' and MCategory Like '%" + FilterText(CategoryCombo.Text) +
                                "' and MTaxClass Like '%" + FilterText(TaxClassCombo.Text) + "' and MParty Like '%" + FilterText(PartyCmb.Text) +
                                "' and MPriceList Like '%" + FilterText(priselistcmb2.Text) + "' and MSection Like '%" + FilterText(Secton2cmb.Text) +
                                "' and MEmployee Like '%" + FilterText(EmployeeConsoleCmb.Text) + "%'";
                    }

                    // Final UI Visibility Setup
                    TransactionsTBLDataGridView.Visible = true;
                    ReportViewer1.Visible = false;
                    TransactionsTBLDataGridView.Dock = DockStyle.Fill;
                    pvtittle.Visible = true;
                    Panel12.Visible = true;
                    Panel9.Visible = true;
                    Panel6.Visible = true;
                    logopnl.Visible = false;
                    pvdatebetween.Visible = true;
                    pvrptgenat.Visible = true;

                    // Calculate Totals
                    
                    string qtySum = "0";
                    // Each total starts from "0" and adds one grid cell per row with Visual Basic
                    // late-bound addition, turning the result back into text each time. When the
                    // cells hold numbers, values 2 and 3.5 give "0"+2 → "2", then "2"+3.5 → "5.5".
                    // RowCount is read after the filter, so only the visible rows are summed.
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        qtySum = Conversions.ToString(Operators.AddObject(qtySum, TransactionsTBLDataGridView.Rows[i].Cells[27].Value));
                    qtytxt.Text = qtySum;

                    // Column 35 is summed into sgst, 37 into cgst, 39 into igsttxt and 41 into
                    // cesstxt, using the same pattern as the quantity total.
                    string sgstSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        sgstSum = Conversions.ToString(Operators.AddObject(sgstSum, TransactionsTBLDataGridView.Rows[i].Cells[35].Value));
                    sgst.Text = sgstSum;

                    string cgstSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        cgstSum = Conversions.ToString(Operators.AddObject(cgstSum, TransactionsTBLDataGridView.Rows[i].Cells[37].Value));
                    cgst.Text = cgstSum;

                    string igstSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        igstSum = Conversions.ToString(Operators.AddObject(igstSum, TransactionsTBLDataGridView.Rows[i].Cells[39].Value));
                    igsttxt.Text = igstSum;

                    string cessSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        cessSum = Conversions.ToString(Operators.AddObject(cessSum, TransactionsTBLDataGridView.Rows[i].Cells[41].Value));
                    cesstxt.Text = cessSum;

                    // Columns 42 to 46 feed grandtotaltxt, discoundtxt, taxabletxt, taxtxt and
                    // netamt in that order, and column 53 feeds nontaxabletxt.
                    string grandSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        grandSum = Conversions.ToString(Operators.AddObject(grandSum, TransactionsTBLDataGridView.Rows[i].Cells[42].Value));
                    grandtotaltxt.Text = grandSum;

                    string discSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        discSum = Conversions.ToString(Operators.AddObject(discSum, TransactionsTBLDataGridView.Rows[i].Cells[43].Value));
                    discoundtxt.Text = discSum;

                    string taxableSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        taxableSum = Conversions.ToString(Operators.AddObject(taxableSum, TransactionsTBLDataGridView.Rows[i].Cells[44].Value));
                    taxabletxt.Text = taxableSum;

                    string taxSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        taxSum = Conversions.ToString(Operators.AddObject(taxSum, TransactionsTBLDataGridView.Rows[i].Cells[45].Value));
                    taxtxt.Text = taxSum;

                    string netSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        netSum = Conversions.ToString(Operators.AddObject(netSum, TransactionsTBLDataGridView.Rows[i].Cells[46].Value));
                    netamt.Text = netSum;

                    string nonTaxSum = "0";
                    for (int i = 0; i < TransactionsTBLDataGridView.RowCount; i++)
                        nonTaxSum = Conversions.ToString(Operators.AddObject(nonTaxSum, TransactionsTBLDataGridView.Rows[i].Cells[53].Value));
                    nontaxabletxt.Text = nonTaxSum;

                    // Calculate GST Total
                    totalgst.Text = Conversions.ToString(Conversion.Val(sgst.Text) + Conversion.Val(cgst.Text) + Conversion.Val(igsttxt.Text) + Conversion.Val(cesstxt.Text));

                    // Formatting based on the decimal places setting
                    string fmt = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                    
                    // The GST total above is built with Val from the raw, unformatted sums, so it
                    // has to come before this reformatting. The format text is taken from the main
                    // form. If that box held N2, a sum of 1234.5 would format as "1,234.50", and
                    // removing the comma leaves "1234.50".
                    grandtotaltxt.Text = string.Format(fmt, Conversions.ToDouble(grandtotaltxt.Text));
                    // Group separators are stripped so the box holds plain digits that later
                    // parsing can read. Each pair below repeats this format-then-strip step for
                    // one total box.
                    grandtotaltxt.Text = grandtotaltxt.Text.Replace(",", string.Empty);

                    discoundtxt.Text = string.Format(fmt, Conversions.ToDouble(discoundtxt.Text));
                    discoundtxt.Text = discoundtxt.Text.Replace(",", string.Empty);

                    taxabletxt.Text = string.Format(fmt, Conversions.ToDouble(taxabletxt.Text));
                    taxabletxt.Text = taxabletxt.Text.Replace(",", string.Empty);

                    nontaxabletxt.Text = string.Format(fmt, Conversions.ToDouble(nontaxabletxt.Text));
                    nontaxabletxt.Text = nontaxabletxt.Text.Replace(",", string.Empty);

                    taxtxt.Text = string.Format(fmt, Conversions.ToDouble(taxtxt.Text));
                    taxtxt.Text = taxtxt.Text.Replace(",", string.Empty);

                    netamt.Text = string.Format(fmt, Conversions.ToDouble(netamt.Text));
                    netamt.Text = netamt.Text.Replace(",", string.Empty);

                    sgst.Text = string.Format(fmt, Conversions.ToDouble(sgst.Text));
                    sgst.Text = sgst.Text.Replace(",", string.Empty);

                    cgst.Text = string.Format(fmt, Conversions.ToDouble(cgst.Text));
                    cgst.Text = cgst.Text.Replace(",", string.Empty);

                    igsttxt.Text = string.Format(fmt, Conversions.ToDouble(igsttxt.Text));
                    igsttxt.Text = igsttxt.Text.Replace(",", string.Empty);

                    cesstxt.Text = string.Format(fmt, Conversions.ToDouble(cesstxt.Text));
                    cesstxt.Text = cesstxt.Text.Replace(",", string.Empty);

                    totalgst.Text = string.Format(fmt, Conversions.ToDouble(totalgst.Text));
                    totalgst.Text = totalgst.Text.Replace(",", string.Empty);

                    // Quantity is formatted with the same decimal-place setting as the money
                    // totals.
                    qtytxt.Text = string.Format(fmt, Conversions.ToDouble(qtytxt.Text));
                    qtytxt.Text = qtytxt.Text.Replace(",", string.Empty);

                    // Custom column displays
                    if (CLTraItmRptDataGridView.CurrentRow != null && 
                        CLTraItmRptDataGridView.CurrentRow.Cells.Count > 56 &&
                        Operators.ConditionalCompareObjectEqual(CLTraItmRptDataGridView.CurrentRow.Cells[56].Value, "Show", false))
                    {
                        // Runs only when the configuration grid has a current row with more than
                        // 56 cells and cell 56 equals "Show". The comparison is binary, so it is
                        // case-sensitive, unlike the check inside ColumnsBtn_Click.
                        StockBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                    }

                    // Column visibility is re-applied on every run from the configuration grid's
                    // current row, reusing this handler's sender and arguments.
                    ColumnsBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);

                    this.Cursor = Cursors.Default;
                }
            }
        }

        /// <summary>
        /// When all branches are chosen, the branch combo is hidden but keeps its text, which
        /// Button111_Click still uses for the header and company filters.
        /// </summary>
        private void allbranchcheck_CheckedChanged(object sender, EventArgs e)
        {
            if (allbranchcheck.Checked)
                ComboBox1.Visible = false;
            else
                ComboBox1.Visible = true;
        }

        private void Panel6_Paint(object sender, PaintEventArgs e)
        {
        }

        /// <summary>
        /// Opening a voucher is refused while MainTransaction2 is already visible. Otherwise it is
        /// allowed only when the report's branch equals the main form's branch label.
        /// </summary>
        private void TransactionsTBLDataGridView_DoubleClick(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MainTransaction2.Visible == true)
            {
                Interaction.MsgBox("Please close transaction voucher.");
            }
            else if (ComboBox1.Text == My.MyProject.Forms.MdiMainFrm.branchlbl.Text)
            {
                this.WindowState = FormWindowState.Minimized;
                My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                // The voucher form is sized from the main window. For a 1366×768 main form this
                // gives 1291×643.
                My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                My.MyProject.Forms.MainTransaction2.Show();
                My.MyProject.Forms.MainTransaction2.TittleHead.Text = VoucherCmb.Text;
                // TittleHead and TempVcno are filled after Show, with the voucher number taken
                // from cell 4 of the grid's current row.
                My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[4].Value);
            }
            else
            {
                Interaction.MsgBox("Cant Access Other Branches Vouchers");
            }
        }

        /// <summary>
        /// Each tick flips Label1 between visible and hidden, so it blinks at the timer's interval
        /// until a template is picked.
        /// </summary>
        private void Timer2_Tick(object sender, EventArgs e)
        {
            if (Label1.Visible == true)
                Label1.Visible = false;
            else
                Label1.Visible = true;
        }

        /// <summary>
        /// Choosing any non-empty template stops the blinking and leaves Label1 hidden.
        /// </summary>
        private void pvtemplatescmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (pvtemplatescmb.Text != "")
            {
                Timer2.Enabled = false;
                Label1.Visible = false;
            }
        }

        private void MOPCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        private void ItemCombo_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        private void itemselection1_Click(object sender, EventArgs e)
        {
            // AddType tells ProductListFrm which caller opened it. ShowDialog blocks until that
            // form closes.
            My.MyProject.Forms.ProductListFrm.AddType.Text = "TransactionItemWisenormal";
            My.MyProject.Forms.ProductListFrm.ShowDialog();
        }

        private void itemSelection2_Click(object sender, EventArgs e)
        {
            // Same as itemselection1_Click, but with the "custom" AddType value.
            My.MyProject.Forms.ProductListFrm.AddType.Text = "TransactionItemWisecustom";
            My.MyProject.Forms.ProductListFrm.ShowDialog();
        }

        private void ColumnBtn_Click(object sender, EventArgs e)
        {
            // Places ItemWiseTransactonsShow over this form's top-left corner, using the form's
            // height and TableLayoutPanel1's width.
            My.MyProject.Forms.ItemWiseTransactonsShow.Height = this.Height;
            My.MyProject.Forms.ItemWiseTransactonsShow.Left = this.Left;
            My.MyProject.Forms.ItemWiseTransactonsShow.Top = this.Top;
            My.MyProject.Forms.ItemWiseTransactonsShow.Width = TableLayoutPanel1.Width;
            My.MyProject.Forms.ItemWiseTransactonsShow.Show();
        }

        /// <summary>
        /// Sets the visibility of each main-grid column from the matching cell of the configuration
        /// grid's current row. A missing row, a missing cell, null or DBNull all hide the column. A
        /// value of " show " is trimmed and upper-cased to "SHOW" and so shows the column.
        /// </summary>
        private void ColumnsBtn_Click(object sender, EventArgs e)
        {
            // Iterate columns of the main DataGridView
            int colCount = TransactionsTBLDataGridView.Columns.Count;
            
            for (int i = 0; i < colCount; i++)
            {
                // Determine visibility from the "Configuration" Grid (CLTraItmRptDataGridView)
                // This assumes the index matches the main grid index.
                
                object settingVal = null;
                if (CLTraItmRptDataGridView.CurrentRow != null && 
                    i < CLTraItmRptDataGridView.CurrentRow.Cells.Count)
                {
                    settingVal = RuntimeHelpers.GetObjectValue(CLTraItmRptDataGridView.CurrentRow.Cells[i].Value);
                }

                bool isVisible = false;
                if (settingVal != null && !Information.IsDBNull(RuntimeHelpers.GetObjectValue(settingVal)))
                {
                    if (settingVal.ToString().Trim().ToUpper() == "SHOW") // Case-insensitive check
                        isVisible = true;
                }

                // Columns 49 to 55 are always hidden.
                if (i >= 49 && i <= 55)
                {
                    isVisible = false;
                }

                TransactionsTBLDataGridView.Columns[i].Visible = isVisible;
            }
        }

        /// <summary>
        /// Saves the chosen template name, then switches the display from the grid to the RDLC
        /// report.
        /// </summary>
        private void PrintBtn_Click(object sender, EventArgs e)
        {
            string dirPath = My.MyProject.Application.Info.DirectoryPath;
            // The file is deleted before being opened in append mode, so after this it holds only
            // the current template name.
            string filePath = dirPath + "\\TransactionItmRpt.dll";

            // Delete file if exists
            if (File.Exists(filePath))
                File.Delete(filePath);

            // Create and write to file
            using (var fs = My.MyProject.Computer.FileSystem.OpenTextFileWriter(filePath, true))
            {
                fs.WriteLine(pvtemplatescmb.Text);
            }

            TransactionsTBLDataGridView.Visible = false;
            ReportViewer1.Visible = true;
            ReportViewer1.Dock = DockStyle.Fill;
            // The template is read from the process's current directory. This can differ from the
            // application directory used for the file above.
            ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\\Templates\\Reports\\MainItem\\" + pvtemplatescmb.Text + ".rdlc";
            ReportViewer1.RefreshReport();
            
            // These panel states are the reverse of those set in Button111_Click, which switches
            // back to the grid.
            Panel3.Visible = true;
            Panel9.Visible = false;
            Panel12.Visible = false;
        }

        /// <summary>
        /// Does the same as the grid double-click, but returns early when no row is selected and
        /// does not check whether MainTransaction2 is already open.
        /// </summary>
        private void Button18_Click(object sender, EventArgs e)
        {
            if (TransactionsTBLDataGridView.CurrentRow == null)
                return;

            if (ComboBox1.Text == My.MyProject.Forms.MdiMainFrm.branchlbl.Text)
            {
                this.WindowState = FormWindowState.Minimized;
                My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                My.MyProject.Forms.MainTransaction2.Show();
                My.MyProject.Forms.MainTransaction2.TittleHead.Text = VoucherCmb.Text;
                My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[4].Value);
            }
            else
            {
                Interaction.MsgBox("Cant Access Other Branches Vouchers");
            }
        }

        private void SummarizeBtn_Click(object sender, EventArgs e)
        {
            // Control.MousePosition gives screen coordinates, so the menu opens at the cursor.
            SummarizeMenu.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        /// <summary>
        /// Doubles single quotes so a value can sit inside a quoted literal in a DataView filter
        /// expression. For example, "Ram's" becomes "Ram''s".
        /// </summary>
        private static string FilterText(string value)
        {
            return value.Replace("'", "''");
        }
    }
}
