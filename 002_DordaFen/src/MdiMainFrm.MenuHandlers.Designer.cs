using System;
using Microsoft.VisualBasic;

namespace DordaFen
{
    public partial class MdiMainFrm : global::System.Windows.Forms.Form
    {
        private void WriteOffUnToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.RecPayPartyFrm.Visible)
                Interaction.MsgBox("Please Close The Opened Voucher.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            else
            {
                Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                My.MyProject.Forms.RecPayPartyFrm.MdiParent = this;
                My.MyProject.Forms.RecPayPartyFrm.Show();
                My.MyProject.Forms.RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)";
                My.MyProject.Forms.RecPayPartyFrm.ActLBL.Text = "Write Off";
                Cursor = global::System.Windows.Forms.Cursors.Default;
            }
        }

        private void AccountsSummaryToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.AccountsSummaryFrm.Show();
        }

        private void AccountsSummaryBtn_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.AccountsSummaryFrm.Show();
        }

        private void AccountsSummaryBtn_MouseHover(object sender, global::System.EventArgs e)
        {
            AccountsSummaryBtn.Width = 100;
            AccountsSummaryBtn.Text = "Acc Summary";
        }

        private void AccountsSummaryBtn_MouseLeave(object sender, global::System.EventArgs e)
        {
            AccountsSummaryBtn.Width = 13;
            AccountsSummaryBtn.Text = "A";
        }

        private void StockTransferRequestToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.StockTransferRequestDashboardFrm.MdiParent = this;
            My.MyProject.Forms.StockTransferRequestDashboardFrm.Show();
            My.MyProject.Forms.StockTransferRequestDashboardFrm.importBtn.Visible = false;
        }

        private void WeighingScalePriceUpdaterToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.WeighingScaleUpdater.MdiParent = this;
            My.MyProject.Forms.WeighingScaleUpdater.Show();
        }

        private void RebateAnalysisReportToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.RebateAnalysisReport.WindowState == global::System.Windows.Forms.FormWindowState.Minimized)
            {
                My.MyProject.Forms.RebateAnalysisReport.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                My.MyProject.Forms.RebateAnalysisReport.Timer1.Enabled = true;
            }
            else
            {
                My.MyProject.Forms.RebateAnalysisReport.Show();
            }
        }

        private void UpdateInventoryLedgerToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (UserRollLbl.Text == "Admin")
            {
                My.MyProject.Forms.UpdateInventoryLedger.MdiParent = this;
                My.MyProject.Forms.UpdateInventoryLedger.Show();
            }
            else
            {
                Interaction.MsgBox("Admins Only", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }
        }

        private void TrialBalanceNewBetaReleaseToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.FinanceReportFrm.Show();
        }

        private void ShiftBtn_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.ShiftFrm.Show();
            My.MyProject.Forms.ShiftFrm.TopMost = true;
        }

        private void ShiftBtn_MouseHover(object sender, global::System.EventArgs e)
        {
            ShiftBtn.Width = 100;
            ShiftBtn.Text = "Shift";
        }

        private void ShiftBtn_MouseLeave(object sender, global::System.EventArgs e)
        {
            ShiftBtn.Width = 13;
            ShiftBtn.Text = "S";
        }

        private void EmployeePINToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (UserRollLbl.Text == "Admin")
            {
                My.MyProject.Forms.EmployeePIN.MdiParent = this;
                My.MyProject.Forms.EmployeePIN.Show();
            }
            else
            {
                Interaction.MsgBox("Admin only.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }
        }

        private void HorizontalToolStripMenuItem2_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.PandL.Show();
        }

        private void VerticalToolStripMenuItem2_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.FinalAccountsFrm.Visible)
                Interaction.MsgBox("Please Close The Opened Report.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            else
            {
                My.MyProject.Forms.FinalAccountsFrm.MdiParent = this;
                My.MyProject.Forms.FinalAccountsFrm.Show();
                My.MyProject.Forms.FinalAccountsFrm.HedderLabel.Text = "Profit And Loss Account";
                My.MyProject.Forms.FinalAccountsFrm.RadioButton2.Checked = true;
                My.MyProject.Forms.FinalAccountsFrm.CarryCheck.Checked = false;
                My.MyProject.Forms.FinalAccountsFrm.CarryCheck.Visible = false;
            }
        }

        private void HorizontalToolStripMenuItem3_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.PandL.Show();
        }

        private void VerticalToolStripMenuItem3_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.FinalAccountsFrm.Visible)
                Interaction.MsgBox("Please Close The Opened Report.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            else
            {
                My.MyProject.Forms.FinalAccountsFrm.MdiParent = this;
                My.MyProject.Forms.FinalAccountsFrm.Show();
                My.MyProject.Forms.FinalAccountsFrm.HedderLabel.Text = "Balance Sheet";
                My.MyProject.Forms.FinalAccountsFrm.RadioButton3.Checked = true;
                My.MyProject.Forms.FinalAccountsFrm.CarryCheck.Checked = true;
                My.MyProject.Forms.FinalAccountsFrm.CarryCheck.Visible = true;
            }
        }

        private void TrialBalanceToolStripMenuItem1_Click(object sender, global::System.EventArgs e)
        {
            try
            {
                string Directory = System.Environment.CurrentDirectory + @"\Templates\Reports\TrialBalance";
                string Dirpath = Directory;
                if (!System.IO.Directory.Exists(Dirpath))
                    System.IO.Directory.CreateDirectory(Dirpath);
                My.MyProject.Forms.TBFrm.Show();
            }
            catch (Exception ex)
            {
                My.MyProject.Forms.TBFrm.Show();
            }
        }

        private void DayBookToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.DayBookFrm.TopMost = true;
            My.MyProject.Forms.DayBookFrm.Show();
        }

        private void CashBtn_Click(object sender, global::System.EventArgs e)
        {
            ContextMenuStrip1.Show(global::System.Windows.Forms.Control.MousePosition.X, global::System.Windows.Forms.Control.MousePosition.Y);
        }

        private void SwitchUserToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.MainTransaction2.Visible | My.MyProject.Forms.JournalAdvFrm.Visible | My.MyProject.Forms.Journalfrm3.Visible | My.MyProject.Forms.RecPayFrm.Visible)
                Interaction.MsgBox("Please close transaction vouchers", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            else
            {
                var ConTEST = new global::System.Data.SqlClient.SqlConnection(DTConText.Text + @";Persist Security Info=True");
                MainDate.Value = global::System.DateTime.Now;
                MainTime.Value = global::System.DateTime.Now;
                var SQLInsertcmd = new global::System.Data.SqlClient.SqlCommand(@"insert into ActivityMonitor2
(AMDate,
AMDateTime,
AMPCName,
AMUser,
AMAction,
AMBranch,
AMVCType,
AMVCName,
AMVCNo,
AMNotes)




values(



@AAMDate,
@AAMDateTime,
@AAMPCName,
@AAMUser,
@AAMAction,
@AAMBranch,
@AAMVCType,
@AAMVCName,
@AAMVCNo,
@AAMNotes)", ConTEST);
                SQLInsertcmd.Parameters.Add("@AAMDate", global::System.Data.SqlDbType.Date).Value = MainDate.Value;
                SQLInsertcmd.Parameters.Add("@AAMDateTime", global::System.Data.SqlDbType.VarChar).Value = MainDate.Text + " - " + MainTime.Text;
                SQLInsertcmd.Parameters.Add("@AAMPCName", global::System.Data.SqlDbType.VarChar).Value = PCNameTxt.Text;
                SQLInsertcmd.Parameters.Add("@AAMUser", global::System.Data.SqlDbType.VarChar).Value = UserLBL.Text;
                SQLInsertcmd.Parameters.Add("@AAMAction", global::System.Data.SqlDbType.VarChar).Value = "Logout";
                SQLInsertcmd.Parameters.Add("@AAMBranch", global::System.Data.SqlDbType.VarChar).Value = branchlbl.Text;
                SQLInsertcmd.Parameters.Add("@AAMVCType", global::System.Data.SqlDbType.VarChar).Value = "Logout";
                SQLInsertcmd.Parameters.Add("@AAMVCName", global::System.Data.SqlDbType.VarChar).Value = "Logout";
                SQLInsertcmd.Parameters.Add("@AAMVCNo", global::System.Data.SqlDbType.VarChar).Value = "0";
                SQLInsertcmd.Parameters.Add("@AAMNotes", global::System.Data.SqlDbType.VarChar).Value = "Logout";
                if (ConTEST.State == global::System.Data.ConnectionState.Open)
                    ConTEST.Close();
                ConTEST.Open();
                if (SQLInsertcmd.ExecuteNonQuery() == 1)
                {
                }
                else
                {
                    Interaction.MsgBox("Error", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                ConTEST.Close();
                ShiftTXT.Text = "";
                My.MyProject.Forms.ReLoginFrm.Show();
                My.MyProject.Forms.ReLoginFrm.TopMost = true;
            }
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoOptimization | global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
        private void CloseToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            global::Microsoft.VisualBasic.CompilerServices.ProjectData.EndApp();
        }
    }
}
