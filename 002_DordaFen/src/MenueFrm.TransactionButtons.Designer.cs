#pragma warning disable 1591

using Microsoft.VisualBasic;

namespace DordaFen
{
    public partial class MenueFrm : global::System.Windows.Forms.Form
    {
        private void AnalysisBtn_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            LogoPnl.Visible = false;
            SettingPnl.Visible = false;
            LedgerPanel.Visible = false;
            if (AnalysisPnl.Visible)
            {
                AnalysisPnl.Visible = false;
                LogoPnl.Visible = true;
            }
            else
            {
                AnalysisPnl.Visible = true;
                AnalysisPnl.Dock = global::System.Windows.Forms.DockStyle.Fill;
            }
        }
        private void Button4_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            LogoPnl.Visible = false;
            AnalysisPnl.Visible = false;
            LedgerPanel.Visible = false;
            if (SettingPnl.Visible)
            {
                SettingPnl.Visible = false;
                LogoPnl.Visible = true;
            }
            else
            {
                SettingPnl.Visible = true;
                SettingPnl.Dock = global::System.Windows.Forms.DockStyle.Fill;
            }
        }
        private void TransactionPNL_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
        {

        }
        private void TransactionPNL_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            AnalysisPnl.Visible = false;
            SettingPnl.Visible = false;
            LogoPnl.Visible = true;
            SalesSubMenue.Visible = false;
            PurchaseSubMenue.Visible = false;
            OpeningSubMenue.Visible = false;
            LedgerPanel.Visible = false;
        }
        private void HeadPnl_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
        {

        }
        private void HeadPnl_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            AnalysisPnl.Visible = false;
            SettingPnl.Visible = false;
            LogoPnl.Visible = true;
            LedgerPanel.Visible = false;
        }
        private void ReportPnl_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
        {

        }
        private void ReportPnl_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            AnalysisPnl.Visible = false;
            SettingPnl.Visible = false;
            LogoPnl.Visible = true;
            LedgerPanel.Visible = false;
        }
        private void SettingPnl_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
        {

        }
        private void SettingPnl_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            AnalysisPnl.Visible = false;
            SettingPnl.Visible = false;
            LogoPnl.Visible = true;
            LedgerPanel.Visible = false;
        }
        private void AnalysisPnl_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
        {

        }
        private void AnalysisPnl_Click(object sender, global::System.EventArgs e)
        {
            TransactionPNL.Visible = false;
            HeadPnl.Visible = false;
            ReportPnl.Visible = false;
            AnalysisPnl.Visible = false;
            SettingPnl.Visible = false;
            LogoPnl.Visible = true;
            LedgerPanel.Visible = false;
            nhraframe.Visible = false;
        }

        private void LogoPnl_Paint(object sender, global::System.Windows.Forms.PaintEventArgs e)
        {

        }
        private void LogoPnl_Click(object sender, global::System.EventArgs e)
        {
            CohPnl.Visible = false;
            dashpnl.Visible = false;
            Panel1.Visible = false;
            Panel2.Visible = false;
        }

        private void SalesBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void PurchaseBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void ReciptBtn_Click(object sender, global::System.EventArgs e)
        {
            PaymentMenu.Show(global::System.Windows.Forms.Control.MousePosition.X, global::System.Windows.Forms.Control.MousePosition.Y);
        }
        private void PaymentBtn_Click(object sender, global::System.EventArgs e)
        {
            ReceiptMenu.Show(global::System.Windows.Forms.Control.MousePosition.X, global::System.Windows.Forms.Control.MousePosition.Y);
        }
        private void ContraBtn_Click(object sender, global::System.EventArgs e)
        {
            if (DordaFen.My.MyProject.Forms.Journalfrm3.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                DordaFen.My.MyProject.Forms.Journalfrm3.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.Journalfrm3.Show();
                DordaFen.My.MyProject.Forms.Journalfrm3.TittleHead.Text = "Contra";
            }
        }
        private void JournalBtn_Click(object sender, global::System.EventArgs e)
        {
            if (DordaFen.My.MyProject.Forms.Journalfrm3.Visible)
            {
                Interaction.MsgBox("Please Close The Opened Voucher.");
            }
            else
            {
                DordaFen.My.MyProject.Forms.Journalfrm3.MdiParent = DordaFen.My.MyProject.Forms.MdiMainFrm;
                DordaFen.My.MyProject.Forms.Journalfrm3.Show();
                DordaFen.My.MyProject.Forms.Journalfrm3.TittleHead.Text = "Journal";
            }
        }
        private void SalesRtnBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Return";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Return";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void PurchaseRtnBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Return";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Purchase Return";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void OpeningStockBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Opening Stock";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Opening Stock";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void StkAdjOutBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment OUT";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment OUT";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void StkAdjInBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment IN";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Stock Adjustment IN";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void JobCardBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Job Card";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
        private void DeliveryNoteBtn_Click(object sender, global::System.EventArgs e)
        {
            if ((DordaFen.My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text) == "Allow" & (DordaFen.My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text) == "" & DordaFen.My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                DordaFen.My.MyProject.Forms.ZReportPOS.ShowDialog();
            }
            else
                if (DordaFen.My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Interaction.MsgBox("Please Close The Opened Voucher.");
                }
                else
                {

                    if (DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | DordaFen.My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "")
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.MdiParent = (global::System.Windows.Forms.Form)DordaFen.My.MyProject.Forms.MdiMainFrm;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Width = DordaFen.My.MyProject.Forms.MdiMainFrm.Width - 75;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Height = DordaFen.My.MyProject.Forms.MdiMainFrm.Height - 125;
                        DordaFen.My.MyProject.Forms.MainTransaction2.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                    else
                    {
                        base.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
                        DordaFen.My.MyProject.Forms.MainTransaction2.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
                        DordaFen.My.MyProject.Forms.MainTransaction2.Show();
                        DordaFen.My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Delivery Note";
                        SalesSubMenue.Visible = false;
                        base.Cursor = global::System.Windows.Forms.Cursors.Default;
                    }
                }
        }
    }
}
