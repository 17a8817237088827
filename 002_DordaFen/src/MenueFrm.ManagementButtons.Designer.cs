using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class MenueFrm : System.Windows.Forms.Form
    {
        private void newledgersbtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.MdiMainFrm.VCTemp.Text = ("Ledgers");
            My.MyProject.Forms.ChartOfAccounts.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ChartOfAccounts.Show();
            Panel2.Visible = false;
        }

        private void CapitalBtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.MdiMainFrm.VCTemp.Text = ("Capital");
            My.MyProject.Forms.NewLedgerFrm.TextBox1.Text = ("EQUITY / CAPITAL");
            My.MyProject.Forms.NewLedgerFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewLedgerFrm.Show();
            Panel2.Visible = false;
        }

        private void Panel2_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Panel2_Click(object sender, EventArgs e)
        {
            Panel2.Visible = false;
        }

        private void AddBtn_Click(object sender, EventArgs e)
        {
            PaymentMenu.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            ReceiptMenu.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        private void Button11_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.Journalfrm3.Visible)
            {
                Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }

            else
            {
                this.Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.Journalfrm3.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.Journalfrm3.Show();
                My.MyProject.Forms.Journalfrm3.TittleHead.Text = ("Contra");
                CohPnl.Visible = false;
                My.MyProject.Forms.Journalfrm3.TransaMade.Text = ("ContraCash");
                this.Cursor = Cursors.Default;
            }
        }

        private void Button13_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.Journalfrm3.Visible)
            {
                Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }

            else
            {
                this.Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.Journalfrm3.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.Journalfrm3.Show();
                My.MyProject.Forms.Journalfrm3.TittleHead.Text = ("Journal");
                CohPnl.Visible = false;
                this.Cursor = Cursors.Default;
            }
        }

        private void CohPnl_Paint(object sender, PaintEventArgs e)
        {
        }

        private void CohPnl_Click(object sender, EventArgs e)
        {
            CohPnl.Visible = false;
        }

        private void ProjectBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ProjectDashboard.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ProjectDashboard.Show();
            Panel1.Visible = false;
        }

        private void ServiceBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ProjectDashboard.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ProjectDashboard.Show();
            Panel1.Visible = false;
        }

        private void AmcBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.ProjectDashboard.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ProjectDashboard.Show();
            Panel1.Visible = false;
        }

        private void SalesBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.SalesProcessDashboard.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.SalesProcessDashboard.Show();
            Panel1.Visible = false;
        }

        private void PurchaseBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.PurchaseProcessDashboard.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.PurchaseProcessDashboard.Show();
            Panel1.Visible = false;
        }

        private void NotesBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.NotesFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NotesFrm.Show();
            Panel1.Visible = false;
        }

        private void ReminderBtn2_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.Reminders.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.Reminders.Show();
            Panel1.Visible = false;
        }

        private void Panel1_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Panel1_Click(object sender, EventArgs e)
        {
            Panel1.Visible = false;
        }

        private void SalesBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Sales");
                    SalesSubMenue.Visible = false;
                    CohPnl.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Sales");
                    SalesSubMenue.Visible = false;
                    CohPnl.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }

        }

        private void PurchaseBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Purchase");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Purchase");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }
        }

        private void QuotationBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Quotation");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Quotation");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }
        }

        private void SalesRtnBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Sales Return");
                    SalesSubMenue.Visible = false;
                    CohPnl.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Sales Return");
                    SalesSubMenue.Visible = false;
                    CohPnl.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }
        }

        private void PurchaseRtnBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Purchase Return");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Purchase Return");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }
        }

        private void ProductionBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MainTransaction2.Visible)
            {
                Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }

            else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
            {
                this.Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                My.MyProject.Forms.MainTransaction2.Show();
                My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Production");
                SalesSubMenue.Visible = false;
                this.Cursor = Cursors.Default;
            }

            else
            {
                this.Cursor = Cursors.WaitCursor;
                My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                My.MyProject.Forms.MainTransaction2.Show();
                My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Production");
                SalesSubMenue.Visible = false;
                this.Cursor = Cursors.Default;
            }
        }

        private void DeliveryNoteBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Delivery Note");
                    SalesSubMenue.Visible = false;
                    CohPnl.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Delivery Note");
                    SalesSubMenue.Visible = false;
                    CohPnl.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }
        }

        private void ReceiptNoteBtn3_Click(object sender, EventArgs e)
        {
            if (My.MyProject.Forms.MdiMainFrm.CompolsoryTenderTxt.Text == "Allow" & My.MyProject.Forms.MdiMainFrm.ShiftTXT.Text == "" & My.MyProject.Forms.ZReportPOS.Visible == false)
            {
                My.MyProject.Forms.ZReportPOS.ShowDialog();
            }

            else
            {
                if (My.MyProject.Forms.MainTransaction2.Visible)
                {
                    Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
                }

                else if (My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "DordaFen ERP" | My.MyProject.Forms.MdiMainFrm.Uinterface.Text == "" )
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                    My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                    My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                    My.MyProject.Forms.MainTransaction2.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Receipt Note");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }

                else
                {
                    this.Cursor = Cursors.WaitCursor;
                    My.MyProject.Forms.MainTransaction2.WindowState = FormWindowState.Maximized;
                    My.MyProject.Forms.MainTransaction2.Show();
                    My.MyProject.Forms.MainTransaction2.TittleHead.Text = ("Receipt Note");
                    SalesSubMenue.Visible = false;
                    this.Cursor = Cursors.Default;
                }
            }
        }
    }
}
