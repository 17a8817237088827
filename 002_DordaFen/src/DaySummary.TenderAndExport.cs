/*
 * Builds the end-of-shift view for the day summary form: it totals each shift tender account's
 * sales, returns and purchases, saves those totals, and then refreshes the report data.
 * CloseAndShowBtn_Click is the main path. It first refuses to go on while the shift has 'Hold'
 * bills. It then either opens ShiftFrm to enter the closing balance, or runs TenderSummary,
 * reloads every table adapter, writes the report header rows, filters the report sources by shift
 * and branch, and shows the report. The later methods export ReportViewer1's local report to a PDF
 * file and open a WhatsApp send link, and there are small handlers that switch panels or refill
 * single tables.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;
using Microsoft.Reporting.WinForms;

namespace DordaFen
{
    public partial class DaySummary : Form
    {
        /// <summary>
        /// Fills ShiftTenderTbl's tender columns for every row in ShiftTenderTblDataGridView and
        /// saves them. The returned string is always null, so callers only get the saved grid
        /// values. The loop reads CurrentRow and moves ShiftTenderTblBindingSource, so it assumes
        /// the grid's current row follows that binding source's position.
        /// </summary>
        private string TenderSummary()
        {
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // Reloads the shift's single-line transactions so that the filtered grids read below
            // sum rows of this shift only.
            TransactionSingleTBLTableAdapter.FillByMSShift(this.DordaFenDBDataSet.TransactionSingleTBL, ShiftIDLabel1.Text);

            string tenderSumResult = default;
            // k runs from 1 while below RowCount + 1, which is RowCount passes, one per tender
            // row. With 4 rows the loop runs for k = 1 to 4, and an empty grid gives no pass.
            int shiftTotalCount = ShiftTenderTblDataGridView.RowCount + 1;
            int k;

            ShiftTenderTblBindingSource.MoveFirst();
            int loopTo = (int)Conversion.Val(shiftTotalCount);
            for (k = 1; k < loopTo; k++)
            {
                // Cell 0 of the current tender row is the account. Sales paid to it in cash are
                // summed from column 19 of SalesGrid, and sales paid to it through the bank are
                // summed from column 21 in the next step.
                TransactionSingleTBLBindingSource.Filter = Conversions.ToString("MSVoucherType = 'Sales'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPCashAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                // Each running total starts as the string "0" and stays a string. Conversion.Val
                // turns it back into a number when it is stored, and text it cannot parse counts
                // as 0.
                object sale1 = Conversions.ToString(0);
                int loopTo1;
                int w;
                loopTo1 = SalesGrid.RowCount - 1;
                for (w = 0; w <= loopTo1; w++)
                    sale1 = Conversions.ToString(Operators.AddObject(sale1, SalesGrid.Rows[w].Cells[19].Value));

                TransactionSingleTBLBindingSource.Filter = Conversions.ToString("MSVoucherType = 'Sales'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPBankAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object sale2 = Conversions.ToString(0);
                int loopTo2;
                loopTo2 = SalesGrid.RowCount - 1;
                for (w = 0; w <= loopTo2; w++)
                    sale2 = Conversions.ToString(Operators.AddObject(sale2, SalesGrid.Rows[w].Cells[21].Value));

                // Cell 2 holds the sales total for this account: the cash part plus the bank part.
                ShiftTenderTblDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(sale1) + Conversion.Val(sale2);

                // Sales returns use the same cash and bank split, read from DataGridView1 columns
                // 19 and 21 into cell 3.
                TransactionSingleTBLBindingSource1.Filter = Conversions.ToString("MSVoucherType = 'Sales Return'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPCashAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object saleRet1 = Conversions.ToString(0);
                int loopTo3;
                loopTo3 = DataGridView1.RowCount - 1;
                for (w = 0; w <= loopTo3; w++)
                    saleRet1 = Conversions.ToString(Operators.AddObject(saleRet1, DataGridView1.Rows[w].Cells[19].Value));

                TransactionSingleTBLBindingSource1.Filter = Conversions.ToString("MSVoucherType = 'Sales Return'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPBankAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object saleRet2 = Conversions.ToString(0);
                int loopTo4;
                loopTo4 = DataGridView1.RowCount - 1;
                for (w = 0; w <= loopTo4; w++)
                    saleRet2 = Conversions.ToString(Operators.AddObject(saleRet2, DataGridView1.Rows[w].Cells[21].Value));

                ShiftTenderTblDataGridView.CurrentRow.Cells[3].Value = Conversion.Val(saleRet1) + Conversion.Val(saleRet2);

                // Purchases are summed from DataGridView2 columns 19 and 21 into cell 4. The
                // filter set just before is the one on TransactionSingleTBLBindingSource1.
                TransactionSingleTBLBindingSource1.Filter = Conversions.ToString("MSVoucherType = 'Purchase'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPCashAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object purchase1 = Conversions.ToString(0);
                int loopTo5;
                loopTo5 = DataGridView2.RowCount - 1;
                for (w = 0; w <= loopTo5; w++)
                    purchase1 = Conversions.ToString(Operators.AddObject(purchase1, DataGridView2.Rows[w].Cells[19].Value));

                TransactionSingleTBLBindingSource1.Filter = Conversions.ToString("MSVoucherType = 'Purchase'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPBankAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object purchase2 = Conversions.ToString(0);
                int loopTo6;
                loopTo6 = DataGridView2.RowCount - 1;
                for (w = 0; w <= loopTo6; w++)
                    purchase2 = Conversions.ToString(Operators.AddObject(purchase2, DataGridView2.Rows[w].Cells[21].Value));

                ShiftTenderTblDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(purchase1) + Conversion.Val(purchase2);

                // Purchase returns are summed from DataGridView3 columns 19 and 21 into cell 5.
                TransactionSingleTBLBindingSource1.Filter = Conversions.ToString("MSVoucherType = 'Purchase Return'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPCashAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object pr1 = Conversions.ToString(0);
                int loopTo7;
                loopTo7 = DataGridView3.RowCount - 1;
                for (w = 0; w <= loopTo7; w++)
                    pr1 = Conversions.ToString(Operators.AddObject(pr1, DataGridView3.Rows[w].Cells[19].Value));

                TransactionSingleTBLBindingSource1.Filter = Conversions.ToString("MSVoucherType = 'Purchase Return'" + Operators.ConcatenateObject(Operators.ConcatenateObject("and MSMOPBankAccount = '", ShiftTenderTblDataGridView.CurrentRow.Cells[0].Value), "'"));
                object pr2 = Conversions.ToString(0);
                int loopTo8 = DataGridView3.RowCount - 1;
                for (w = 0; w <= loopTo8; w++)
                    pr2 = Conversions.ToString(Operators.AddObject(pr2, DataGridView3.Rows[w].Cells[21].Value));

                ShiftTenderTblDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(pr1) + Conversion.Val(pr2);

                var opening = Conversions.ToString(Operators.AddObject(Operators.AddObject(ShiftTenderTblDataGridView.CurrentRow.Cells[1].Value, ShiftTenderTblDataGridView.CurrentRow.Cells[2].Value), ShiftTenderTblDataGridView.CurrentRow.Cells[5].Value));
                var payment = Conversions.ToString(Operators.AddObject(ShiftTenderTblDataGridView.CurrentRow.Cells[3].Value, ShiftTenderTblDataGridView.CurrentRow.Cells[4].Value));
                // Cell 6 is the expected balance. For example, opening 100 + sales 500 + purchase
                // returns 20 − (sales returns 30 + purchases 40) gives 550.
                ShiftTenderTblDataGridView.CurrentRow.Cells[6].Value = Conversion.Val(opening) - Conversion.Val(payment);
                // Cell 8 is cell 7 minus the expected balance. With 540 in cell 7 and 550
                // expected, it is −10.
                ShiftTenderTblDataGridView.CurrentRow.Cells[8].Value = Operators.SubtractObject(ShiftTenderTblDataGridView.CurrentRow.Cells[7].Value, ShiftTenderTblDataGridView.CurrentRow.Cells[6].Value);

                // This advances the binding source so that the next pass works on the next grid
                // row.
                ShiftTenderTblBindingSource.MoveNext();
            }

            // Validate and EndEdit commit pending cell edits to the DataSet first, so that Update
            // writes the computed totals. MoveFirst then returns the grid to its first row.
            Validate();
            ShiftTenderTblBindingSource.EndEdit();
            ShiftTenderTblTableAdapter.Update(this.DordaFenDBDataSet);
            ShiftTenderTblBindingSource.MoveFirst();

            return tenderSumResult;
        }

        /// <summary>
        /// Cannot go on without a shift ID or while the shift has bills in 'Hold'. After that, an
        /// "Open" status starts shift closing, and any other status builds and shows the summary
        /// report.
        /// </summary>
        private void CloseAndShowBtn_Click(object sender, EventArgs e)
        {
            // CompareString with textCompare false is an exact, case-sensitive match, so only a
            // truly empty label counts as no shift.
            if (Operators.CompareString(ShiftIDLabel1.Text, "", false) == 0)
            {
                Interaction.MsgBox("There is no shift selected", MsgBoxStyle.OkOnly);
            }
            else
            {
                // Uses a separate parameterized count query on its own connection. The using
                // blocks dispose it before the rest of the method runs.
                string connectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                string query = "SELECT COUNT(*) FROM TransactionSingleTBL WHERE MSShift = @Shift AND MSModeOfPayment = 'Hold'";
                using (SqlConnection connection = new SqlConnection(connectionString))
                {
                    using (SqlCommand command = new SqlCommand(query, connection))
                    {
                        command.Parameters.AddWithValue("@Shift", ShiftIDLabel1.Text);
                        try
                        {
                            connection.Open();
                            int count = Convert.ToInt32(command.ExecuteScalar());

                            // Any bill of this shift with MSModeOfPayment 'Hold' blocks the close.
                            // A query error also ends the method after showing its message, so
                            // nothing below runs unless the check succeeds.
                            if (count > 0)
                            {
                                MessageBox.Show("Shift closing cannot be completed. There are pending 'Hold' bills. Please unhold all bills before closing the shift.",
                                    "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                                return;
                            }
                        }
                        catch (Exception ex)
                        {
                            MessageBox.Show("Error: " + ex.Message);
                            return;
                        }
                    }
                }

                // If the report is already on screen, BackBtn_Click runs first, before the view is
                // rebuilt or the closing form is shown.
                if (ReportViewer1.Visible)
                {
                    BackBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }

                // An open shift gets no report here. ShiftFrm is reused as a closing dialog, with
                // its link hidden, the opening panel filling the form, and the labels changed to
                // closing wording.
                if (Operators.CompareString(StatusLabel1.Text, "Open", false) == 0)
                {
                    My.MyProject.Forms.ShiftFrm.Show();
                    My.MyProject.Forms.ShiftFrm.LinkLabel1.Visible = false;
                    My.MyProject.Forms.ShiftFrm.OpeningPnl.Dock = DockStyle.Fill;
                    My.MyProject.Forms.ShiftFrm.Label1.Text = "Closing Balance";
                    My.MyProject.Forms.ShiftFrm.ContinueBtn.Text = "Close Shift";
                    My.MyProject.Forms.ShiftFrm.TopMost = true;
                }
                else
                {
                    TenderSummary();
                    // Each adapter's connection is pointed at the connection text from Form1
                    // before it fills, so every report table comes from the same database.
                    TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    TransactionSingleTBLTableAdapter.FillByMSShift(this.DordaFenDBDataSet.TransactionSingleTBL, ShiftIDLabel1.Text);
                    TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    TransactionsTBLTableAdapter.FillByMShift(this.DordaFenDBDataSet.TransactionsTBL, ShiftIDLabel1.Text);
                    ReportTittleTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    ReportTittleTableAdapter.Fill(this.DordaFenDBDataSet.ReportTittle);
                    CompanyTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    CompanyTBLTableAdapter.Fill(this.DordaFenDBDataSet.CompanyTBL);

                    MOPUserSummaryTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    MOPUserSummaryTableAdapter.Fill(this.DordaFenDBDataSet.MOPUserSummary);
                    MOPEmployeeSummaryTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    MOPEmployeeSummaryTableAdapter.Fill(this.DordaFenDBDataSet.MOPEmployeeSummary);
                    MOPCreditSummaryTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    MOPCreditSummaryTableAdapter.Fill(this.DordaFenDBDataSet.MOPCreditSummary);
                    MOPBankSummaryTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    MOPBankSummaryTableAdapter.Fill(this.DordaFenDBDataSet.MOPBankSummary);
                    MOPSummaryTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    MOPSummaryTableAdapter.Fill(this.DordaFenDBDataSet.MOPSummary);
                    ShiftTenderTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    // Conversions.ToInteger throws if the shift ID label is not numeric. Nothing
                    // in this method catches that.
                    ShiftTenderTblTableAdapter.FillByTShiftID(this.DordaFenDBDataSet.ShiftTenderTbl, Conversions.ToInteger(ShiftIDLabel1.Text));

                    // These filters limit each grid to one voucher type for this shift. The
                    // strings are built by concatenating the label text.
                    TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales'and MSShift = '" + ShiftIDLabel1.Text + "'";
                    TransactionSingleTBLBindingSource1.Filter = "MSVoucherType = 'Sales Return'and MSShift = '" + ShiftIDLabel1.Text + "'";
                    TransactionSingleTBLBindingSource2.Filter = "MSVoucherType = 'Purchase'and MSShift = '" + ShiftIDLabel1.Text + "'";
                    TransactionSingleTBLBindingSource3.Filter = "MSVoucherType = 'Purchase Return'and MSShift = '" + ShiftIDLabel1.Text + "'";
                    TransactionsTBLBindingSource.Filter = "MVoucherType = 'Sales'and MShift = '" + ShiftIDLabel1.Text + "'";

                    // The generated-at date and time come from the two pickers' display text, so
                    // the caption follows the pickers' format.
                    generatedatpicker.Value = DateTime.Now;
                    reportgeneratedtime.Value = DateTime.Now;
                    pvtittle.Text = "Shift Summary" + "   ID :" + ShiftIDLabel1.Text;
                    pvdatebetween.Text = OpeningDateLabel1.Text + " To " + ClosingDateLabel1.Text;
                    pvrptgenat.Text = "Report Generated At : " + generatedatpicker.Text + " " + reportgeneratedtime.Text;

                    // Each of the four updates closes conRT if it is open, reopens it, and builds
                    // a fresh command. This gives each statement its own parameter collection and
                    // its own open and close.
                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open)
                        conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    // ReportTittle keeps one header row per branch, keyed by RptBranch, and these
                    // updates write the current captions into the row for BranchCombo's branch.
                    cmdRT.CommandText = "Update ReportTittle SET RptTittle = @RptTittle where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@RptTittle", pvtittle.Text);
                    cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open)
                        conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET RptDateFrmAndTo = @RptDateFrmAndTo where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@RptDateFrmAndTo", pvdatebetween.Text);
                    cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open)
                        conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    cmdRT.CommandText = "Update ReportTittle SET ReportGeneratedAt = @ReportGeneratedAt where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@ReportGeneratedAt", pvrptgenat.Text);
                    cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    conRT.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (conRT.State == ConnectionState.Open)
                        conRT.Close();
                    conRT.Open();
                    cmdRT = conRT.CreateCommand();
                    cmdRT.CommandType = CommandType.Text;
                    // For this report the opening balance is stored as the literal '0' for the
                    // branch.
                    cmdRT.CommandText = "Update ReportTittle SET OpeningBalance = '0' where RptBranch = @RptBranch";
                    cmdRT.Parameters.AddWithValue("@RptBranch", BranchCombo.Text);
                    cmdRT.ExecuteNonQuery();
                    conRT.Close();

                    ReportTittleTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    ReportTittleTableAdapter.Fill(this.DordaFenDBDataSet.ReportTittle);
                    // Both filters take the branch from BranchCombo, the same value used in the
                    // updates, so the header and company rows match.
                    CompanyTBLBindingSource.Filter = "ComBranch = '" + BranchCombo.Text + "'";
                    ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text + "'";
                    TabControl1.Visible = true;
                    logopnl.Visible = false;
                    PrintBtn.Visible = true;
                    SummarizeItems();
                    SummarizeCategory();
                    // Shows the sales view last, after the item and category summaries are
                    // computed. The print button is enabled only after all of these steps finish.
                    salesbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                    PrintBtn.Enabled = true;
                }
            }
        }

        private void FillByMSShiftToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionSingleTBLTableAdapter.FillByMSShift(this.DordaFenDBDataSet.TransactionSingleTBL, MSShiftToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        /// <summary>
        /// Shows Panel24 filling the area and hides Panel23 along with the tender grid.
        /// RadioButton2_CheckedChanged does the reverse.
        /// </summary>
        private void RadioButton1_CheckedChanged(object sender, EventArgs e)
        {
            Panel24.Dock = DockStyle.Fill;
            Panel24.Visible = true;
            Panel23.Visible = false;
            ShiftTenderTblDataGridView.Visible = false;
        }

        private void RadioButton2_CheckedChanged(object sender, EventArgs e)
        {
            Panel23.Dock = DockStyle.Fill;
            Panel23.Visible = true;
            Panel24.Visible = false;
            ShiftTenderTblDataGridView.Visible = true;
        }

        private void FillByMShiftToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionsTBLTableAdapter.FillByMShift(this.DordaFenDBDataSet.TransactionsTBL, MShiftToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        /// <summary>
        /// Opens ShiftFrm with LinkLabel1 shown. This differs from the closing path, which hides
        /// that link.
        /// </summary>
        private void LinkLabel5_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            My.MyProject.Forms.ShiftFrm.Show();
            My.MyProject.Forms.ShiftFrm.LinkLabel1.Visible = true;
            My.MyProject.Forms.ShiftFrm.TopMost = true;
        }

        private void StatusLabel1_Click(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// The button caption is based on StatusLabel1, not on the changed text box. An exact
        /// "Open" gives "Close Shift", and any other text gives "Show Report".
        /// </summary>
        private void StatusTextBox_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(StatusLabel1.Text, "Open", false) == 0)
                CloseAndShowBtn.Text = "Close Shift";
            else
            {
                CloseAndShowBtn.Text = "Show Report";
            }
        }

        /// <summary>
        /// Renders the viewer's local report as PDF bytes and writes them to outputPath, replacing
        /// any file there. Exceptions are caught and ignored, so callers get no error, and the file
        /// may be missing afterward.
        /// </summary>
        private void ExportReportToPDF(ReportViewer reportViewer, string outputPath)
        {
            try
            {
                Warning[] warnings;
                string[] streamIds;
                string mimeType = "";
                string encoding = "";
                string extension = "pdf";
                // Render sets mimeType, encoding and extension through its out parameters, so the
                // starting values set above are not what it returns.
                byte[] pdfBytes = reportViewer.LocalReport.Render("PDF", null, out mimeType, out encoding, out extension, out streamIds, out warnings);
                File.WriteAllBytes(outputPath, pdfBytes);
            }
            catch (Exception ex)
            {
            }
        }

        private void OpenWhatsAppWithFile(string savePath)
        {
            try
            {
                Clipboard.SetText(savePath);
                var browser = new WebBrowser();
                string phoneNumber = "973";
                string message = "Hello, please find the attached document for your reference. Kindly review and verify at your convenience.";
                // Only spaces in the message are encoded, as '+'. Other characters go into the URI
                // as they are.
                browser.Navigate("whatsapp://send?phone=" + phoneNumber + "&text=" + message.Replace(" ", "+"));
            }
            catch (Exception ex)
            {
            }
        }

        /// <summary>
        /// Exports the report into a 'Documents/Rebate Analysis' folder under the application's
        /// startup path, creating each folder if it is missing. It then opens the WhatsApp link for
        /// each file written.
        /// </summary>
        private void WhatsAppSend_Click(object sender, EventArgs e)
        {
            string appDir = Application.StartupPath;
            string documentsFolder = Path.Combine(appDir, "Documents");
            if (!Directory.Exists(documentsFolder))
            {
                Directory.CreateDirectory(documentsFolder);
            }

            string rebateFolder = "Rebate Analysis";
            string rebateFolderPath = Path.Combine(documentsFolder, rebateFolder);
            if (!Directory.Exists(rebateFolderPath))
            {
                Directory.CreateDirectory(rebateFolderPath);
            }

            // The export runs only on a 64-bit OS. Otherwise a message says the feature is not
            // supported.
            if (Environment.Is64BitOperatingSystem)
            {
                // Created reports whether the control exists, not whether it is checked. When both
                // radio buttons exist, both blocks run and two PDFs are made from the same
                // ReportViewer1.
                if (RadioButton1.Created)
                {
                    string filePrefix1 = "Day Summary ";
                    string fileDatePart = StartDate.Value.ToString("dd-MM-yyyy") + " To " + EndDate.Value.ToString("dd-MM-yyyy");
                    // The prefix ends in a space and another is added, so the name looks like 'Day
                    // Summary  <start> To <end>.pdf', with dates in dd-MM-yyyy form.
                    string fileName1 = filePrefix1 + " " + fileDatePart + ".pdf";
                    string filePath1 = Path.Combine(rebateFolderPath, fileName1);
                    ExportReportToPDF(ReportViewer1, filePath1);
                    OpenWhatsAppWithFile(filePath1);
                }

                if (RadioButton2.Created)
                {
                    string filePrefix2 = "Shift Summary - " + UserNameLabel1.Text;
                    string filePrefix3 = " Shift ID - " + ShiftIDLabel1.Text;
                    // For user U and shift 12 this gives 'Shift Summary - U  Shift ID - 12.pdf',
                    // with two spaces because filePrefix3 starts with one.
                    string fileName2 = filePrefix2 + " " + filePrefix3 + ".pdf";
                    string filePath2 = Path.Combine(rebateFolderPath, fileName2);
                    ExportReportToPDF(ReportViewer1, filePath2);
                    OpenWhatsAppWithFile(filePath2);
                }
            }
            else
            {
                Interaction.MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported");
            }
        }

        private void FillByTShiftIDToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // Non-numeric text in the tool strip box makes ToInteger throw. The catch shows
                // that message instead of filling the table.
                ShiftTenderTblTableAdapter.FillByTShiftID(this.DordaFenDBDataSet.ShiftTenderTbl, Conversions.ToInteger(TShiftIDToolStripTextBox.Text));
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }
    }
}
