using System;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class StandardStatement : System.Windows.Forms.Form
    {
        private void Timer1_Tick(object sender, EventArgs e)
        {
            My.MyProject.Forms.MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'and PVoucher ='Statement Of Accounts'";
            if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", false))
            {
                Close();
                System.Data.SqlClient.SqlConnection.ClearAllPools();
            }

            Timer1.Enabled = false;
        }

        private void AllCheck_CheckedChanged(object sender, EventArgs e)
        {
            if (AllCheck.Checked)
                BranchCombo.Enabled = false;
            else
            {
                BranchCombo.Enabled = true;
            }
        }


        private void FillByLedLedgerNameStatementToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.FillByLedLedgerNameStatement(DordaFenDBDataSet.LedgerMainTBL, (string)LedLedgerNameToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void FillByLedLedgerNameLedBranchLedgerToolStripButton_Click(object sender, System.EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedger(DordaFenDBDataSet.LedgerMainTBL, (string)LedLedgerNameToolStripTextBox1.Text, (string)LedBranchToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void FillByLedLedgerNameLedBranchLedDateToolStripButton_Click(object sender, System.EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedDate(DordaFenDBDataSet.LedgerMainTBL, (string)LedLedgerNameToolStripTextBox2.Text, (string)LedBranchToolStripTextBox1.Text, (string)LedDateToolStripTextBox.Text, (string)LedDate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void FillByLedLedgerNameLedDateRangeToolStripButton_Click(object sender, System.EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(DordaFenDBDataSet.LedgerMainTBL, (string)LedLedgerNameToolStripTextBox3.Text, (string)LedDateToolStripTextBox1.Text, (string)LedDate2ToolStripTextBox1.Text);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateImportFrm.MdiParent = (Form)My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.TemplateImportFrm.Show();
            My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "statementstd";
            Close();
            System.Data.SqlClient.SqlConnection.ClearAllPools();
        }

        private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Copy Standard Statement Templates";
            My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text;
            My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            Close();
        }

        private void LinkLabel2_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        private void Button9_Click(object sender, System.EventArgs e)
        {
        }

        private void Button8_Click(object sender, System.EventArgs e)
        {
        }


        private void FillByLedNameAnyWhereToolStripButton_Click(object sender, System.EventArgs e)
        {
            try
            {
                LedgerHeadTblTableAdapter.FillByLedNameAnyWhere(DordaFenDBDataSet.LedgerHeadTbl, (string)LedNameToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void Button1_Click(object sender, System.EventArgs e)
        {
        }

        private void SerchTimer_Tick(object sender, EventArgs e)
        {
            SerchTimer.Enabled = false;
        }

        private void Button5_Click(object sender, System.EventArgs e)
        {
        }

        private void CloseBtn_Click(object sender, EventArgs e)
        {
            if (ReportViewer1.Visible == true)
            {
                Panel8.Visible = true;
                TotalBtn.Visible = false;
                ReportViewer1.Visible = false;
                LedgerMainTBLDataGridView.Visible = true;
                Panel9.Visible = false;
                Panel7.Visible = true;
                Panel5.Visible = true;
                Panel11.Visible = true;
            }
            else
            {
                Close();
                System.Data.SqlClient.SqlConnection.ClearAllPools();
            }
        }

        private void Button1_Click_1(object sender, EventArgs e)
        {
            WindowState = FormWindowState.Minimized;
        }

        private void Panel6_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Button5_Click_1(object sender, EventArgs e)
        {
        }

        private void Panel5_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Panel4_Paint(object sender, PaintEventArgs e)
        {
        }


        private void TotalBtn_Click(object sender, EventArgs e)
        {
        }

        private void TableLayoutPanel1_Paint(object sender, PaintEventArgs e)
        {
        }

        private void LedgerSelectBtn_Click(object sender, EventArgs e)
        {
            Button4.Enabled = false;
            My.MyProject.Forms.MdiMainFrm.VCTemp.Text = "Ledgers";
            My.MyProject.Forms.LedgerHead.ShowDialog();
        }

        private void showtimer_Tick(object sender, EventArgs e)
        {
            Button4.Enabled = true;
            Button4_Click(RuntimeHelpers.GetObjectValue(sender), e);
            showtimer.Enabled = false;
        }


        private void Panel2_Paint(object sender, PaintEventArgs e)
        {
        }

        private void FillByEqlLedNameToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                LedgerHeadTblTableAdapter.FillByEqlLedName(DordaFenDBDataSet.LedgerHeadTbl, (string)LedNameToolStripTextBox1.Text);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void PrintBtn_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(TemplateCmb.Text, "", false) == 0)
            {
                Interaction.MsgBox("Please select a template, There is a template list in left corner.");
                BlinkTimer.Enabled = true;
            }

            TotalBtn.Visible = false;
            Panel7.Visible = false;
            Panel4.Visible = true;
            Panel8.Visible = false;
            ReportViewer1.Visible = true;
            LedgerMainTBLDataGridView.Visible = false;
            Panel9.Visible = true;
            Panel5.Visible = false;
            Panel11.Visible = false;
            string Temp = My.MyProject.Application.Info.DirectoryPath;
            string DClientside = Temp + @"\StandardStatement.dll";
            Temp = DClientside;
            if (System.IO.File.Exists(Temp) == true)
                System.IO.File.Delete(Temp);
            var SW = My.MyProject.Computer.FileSystem.OpenTextFileWriter(DClientside, true);
            SW.WriteLine(TemplateCmb.Text);
            SW.Close();

            ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + @"\Templates\Reports\StatementOfAccountsStd\" + TemplateCmb.Text + @".rdlc";
            ReportViewer1.Visible = true;
            LedgerMainTBLDataGridView.Visible = false;
            ReportViewer1.Dock = DockStyle.Fill;

            CompanyTBLBindingSource.Filter = "ComBranch = '" + BranchCombo.Text + "'";
            ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text + "'";

            RptTittleTextBox1.Text = MoveLbl.Text + " (Head : " + AccountNameLBL.Text + ")";
            RptDateFrmAndToTextBox1.Text = StartDate.Text + " To " + EndDate.Text;
            RptBranchTextBox1.Text = BranchCombo.Text;
            OpeningBalanceTextBox1.Text = OpBal.Text;
            Validate();

            ReportTittleBindingSource.EndEdit();
            ReportTittleTableAdapter.Update(DordaFenDBDataSet);
            ReportTittleBindingSource.Filter = "RptBranch = '" + BranchCombo.Text + "'";
            ReportViewer1.RefreshReport();
        }

        private void Button5_Click_2(object sender, EventArgs e)
        {
            if (CheckBox2.Checked)
                CheckBox2.Checked = false;
            else
            {
                CheckBox2.Checked = true;
            }
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.StatementLockFrm.ShowDialog();
        }

        private void Button8_Click_1(object sender, EventArgs e)
        {
            Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            try
            {
                WindowState = FormWindowState.Minimized;
                if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[15].Value, "Sales", false), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Cash Memo", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Service Register", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "POS", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Sales Return", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Purchase", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Purchase Return", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Local Purchase", false))))
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[7].Value, BranchCombo.Text, false))
                    {
                        My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.MainTransaction2.Width = My.MyProject.Forms.MdiMainFrm.Width - 75;
                        My.MyProject.Forms.MainTransaction2.Height = My.MyProject.Forms.MdiMainFrm.Height - 125;
                        My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                        My.MyProject.Forms.MainTransaction2.Show();

                        My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value);
                        My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[8].Value);
                    }
                    else
                        Interaction.MsgBox("Cant Access Other Branches Vouchers");
                }

                if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Contra", false), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Journal", false)), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Opening", false))))
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[7].Value, BranchCombo.Text, false))
                    {
                        My.MyProject.Forms.Journalfrm3.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.Journalfrm3.Show();
                        My.MyProject.Forms.Journalfrm3.TittleHead.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value);
                        My.MyProject.Forms.Journalfrm3.TempVcno.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[8].Value);
                    }
                    else
                        Interaction.MsgBox("Cant Access Other Branches Vouchers");
                }

                if (Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Payment", false), Operators.CompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "Receipt", false))))
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[7].Value, BranchCombo.Text, false))
                    {
                        My.MyProject.Forms.RecPayFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.RecPayFrm.Show();
                        My.MyProject.Forms.RecPayFrm.TittleHead.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value);
                        My.MyProject.Forms.RecPayFrm.TempVcno.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[8].Value);
                    }
                    else
                        Interaction.MsgBox("Cant Access Other Branches Vouchers");
                }

                if (Operators.ConditionalCompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value, "JournalAdv", false))
                {
                    if (Operators.ConditionalCompareObjectEqual(LedgerMainTBLDataGridView.CurrentRow.Cells[7].Value, BranchCombo.Text, false))
                    {
                        My.MyProject.Forms.JournalAdvFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.JournalAdvFrm.Show();
                        My.MyProject.Forms.JournalAdvFrm.TittleHead.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value);
                        My.MyProject.Forms.JournalAdvFrm.TempVcno.Text = Conversions.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[8].Value);
                    }
                    else
                        Interaction.MsgBox("Cant Access Other Branches Vouchers");
                }
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void BlinkTimer_Tick(object sender, EventArgs e)
        {
            if (Button7.BackColor == Color.Black)
                Button7.BackColor = Color.Red;
            else
            {
                Button7.BackColor = Color.Black;
            }
        }

        private void Button11_Click(object sender, EventArgs e)
        {
            int t = 0;
            int loopTo = LedgerMainTBLDataGridView.RowCount - 1;
            t = 0;
            for (; t <= loopTo; t++)
            {
                if (Conversion.Val(LedgerMainTBLDataGridView.Rows[t].Cells[12].Value) == 0d)
                    LedgerMainTBLDataGridView.Rows[t].DefaultCellStyle.BackColor = ColorTranslator.FromOle(255);
                else
                {
                    LedgerMainTBLDataGridView.Rows[t].DefaultCellStyle.BackColor = ColorTranslator.FromOle(65535);
                }
            }
        }

        private void ToExcel_Click(object sender, EventArgs e)
        {
            ExportVisibleColumnsToExcel(LedgerMainTBLDataGridView);
        }



        private void FillByVCNameBranchVcNoToolStripButton_Click(object sender, System.EventArgs e)
        {
            try
            {
                TransactionsTBLTableAdapter.FillByVCNameBranchVcNo(DordaFenDBDataSet.TransactionsTBL, (string)MVoucherNameToolStripTextBox.Text, (string)MBranchToolStripTextBox.Text, (int?)Conversions.ToInteger(MInvNoToolStripTextBox.Text));
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                var ex2 = ex;
                MessageBox.Show(ex2.Message);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            int count = LedgerMainTBLDataGridView.RowCount + 1;
            LedgerMainTBLBindingSource.MoveFirst();
            for (int i = 1; i < (int)Conversion.Val(count); i++)
            {
                TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                TransactionsTBLTableAdapter.FillByVCNameBranchVcNo(DordaFenDBDataSet.TransactionsTBL, Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[6].Value), Convert.ToString(LedgerMainTBLDataGridView.CurrentRow.Cells[7].Value), (int?)LedgerMainTBLDataGridView.CurrentRow.Cells[8].Value);

                if (TransactionsTBLDataGridView.CurrentRow is null)
                {
                    LedgerMainTBLBindingSource.MoveNext();
                    continue;
                }
                RichTextBox r = RichTextBox1;
                r.Clear();
                r.AppendText("Party   : " + Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[2].Value) + Environment.NewLine);
                r.AppendText("Vc No   : " + Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[1].Value) + Environment.NewLine);
                r.AppendText("Ref     : " + Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[3].Value) + Environment.NewLine);
                r.AppendText("Branch  : " + Convert.ToString(TransactionsTBLDataGridView.CurrentRow.Cells[4].Value) + Environment.NewLine);
                r.AppendText(Environment.NewLine);
                r.AppendText("SNo".PadRight(6) + "Item".PadRight(28) + "Qty".PadLeft(8) + "Cost".PadLeft(12) + "Total".PadLeft(12) + Environment.NewLine);
                r.AppendText(new string('-', 70) + Environment.NewLine);
                decimal total = 0;
                int loopTo = TransactionsTBLDataGridView.RowCount - 1;
                for (int j = 0; j <= loopTo; j++)
                {
                    string sno = Convert.ToString(TransactionsTBLDataGridView.Rows[j].Cells[5].Value);
                    string itemName = Convert.ToString(TransactionsTBLDataGridView.Rows[j].Cells[6].Value);
                    object qtyVal = TransactionsTBLDataGridView.Rows[j].Cells[7].Value;
                    object costVal = TransactionsTBLDataGridView.Rows[j].Cells[8].Value;
                    object totalFromGrid = TransactionsTBLDataGridView.Rows[j].Cells[9].Value;
                    if (Versioned.IsNumeric(RuntimeHelpers.GetObjectValue(totalFromGrid)))
                        total = decimal.Add(total, Convert.ToDecimal(RuntimeHelpers.GetObjectValue(totalFromGrid)));
                    string name = itemName;
                    if (name.Length > 25)
                        name = name.Substring(0, 25) + "…";
                    string qtyStr = qtyVal is null ? "0" : TransactionsTBLDataGridView.Rows[j].Cells[7].FormattedValue.ToString();
                    string costStr = costVal is null ? "0" : TransactionsTBLDataGridView.Rows[j].Cells[8].FormattedValue.ToString();
                    string totStr = totalFromGrid is null ? "0" : TransactionsTBLDataGridView.Rows[j].Cells[9].FormattedValue.ToString();
                    r.AppendText(sno.PadRight(6) + name.PadRight(28) + qtyStr.PadLeft(8) + costStr.PadLeft(12) + totStr.PadLeft(12) + Environment.NewLine);
                }

                r.AppendText(new string('=', 70) + Environment.NewLine);
                string label = "TOTAL :";
                string totFormatted = total.ToString("0.000");
                int width = 12;
                string totalLine = label + totFormatted.PadLeft(width);
                r.AppendText(totalLine + Environment.NewLine);
                r.AppendText(new string('=', 70) + Environment.NewLine);
                r = null;
                LedgerMainTBLDataGridView.CurrentRow.Cells[11].Value = RichTextBox1.Text;
                LedgerMainTBLBindingSource.MoveNext();
            }
        }

        private void ExportReportToPDF(Microsoft.Reporting.WinForms.ReportViewer reportViewer, string outputPath)
        {
            try
            {
                Microsoft.Reporting.WinForms.Warning[] warnings = null;
                string[] streamids = null;
                string mimeType = "";
                string encoding = "";
                string filenameExtension = "pdf";
                byte[] bytes = reportViewer.LocalReport.Render("PDF", null, out mimeType, out encoding, out filenameExtension, out streamids, out warnings);
                System.IO.File.WriteAllBytes(outputPath, bytes);
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                Exception ex2 = ex;
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void OpenWhatsAppWithFile(string savePath)
        {
            try
            {
                Clipboard.SetText(savePath);

                var wb = new WebBrowser();
                string phone = "973";
                string rawMessage =
                    "Hello, please find the attached document for your reference. " +
                    "Kindly review and verify at your convenience.";

                wb.Navigate("whatsapp://send?phone=" + phone + "&text=" + rawMessage?.Replace(" ", "+"));
            }
            catch (Exception ex)
            {
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                Exception err = ex;
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void SentWhatsAppLink_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            string baseFolder = System.Windows.Forms.Application.StartupPath;
            string docsFolder = System.IO.Path.Combine(baseFolder, "Documents");
            if (!System.IO.Directory.Exists(docsFolder))
                System.IO.Directory.CreateDirectory(docsFolder);

            string rebateFolder = System.IO.Path.Combine(docsFolder, "Rebate Analysis");
            if (!System.IO.Directory.Exists(rebateFolder))
                System.IO.Directory.CreateDirectory(rebateFolder);

            if (Environment.Is64BitOperatingSystem)
            {
                string ledgerName = AccountNameLBL.Text;
                string dateRange = StartDate.Value.ToString("dd-MM-yyyy") + " To " + EndDate.Value.ToString("dd-MM-yyyy");
                string fileName = ledgerName + " " + dateRange + ".pdf";
                string savePath = System.IO.Path.Combine(rebateFolder, fileName);
                ExportReportToPDF(ReportViewer1, savePath);
                OpenWhatsAppWithFile(savePath);
            }
            else
            {
                Interaction.MsgBox("This feature is not supported on 32-bit systems.", MsgBoxStyle.Exclamation, "Not Supported");
            }
        }
    }
}
