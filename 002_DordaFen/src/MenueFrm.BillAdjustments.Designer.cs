namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class MenueFrm : global::System.Windows.Forms.Form
    {
        internal virtual global::System.Windows.Forms.Panel Panel1 { get; set; }
        internal virtual global::System.Windows.Forms.Panel CohPnl { get; set; }
        internal virtual global::System.Windows.Forms.Panel nhraframe { get; set; }

        private void DiscountAllowedToCustomersToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.RecPayPartyFrm.Visible)
            {
                global::Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }
            else
            {
                My.MyProject.Forms.RecPayPartyFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.RecPayPartyFrm.Show();
                My.MyProject.Forms.RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)";
                My.MyProject.Forms.RecPayPartyFrm.ActLBL.Text = "Discount Allowed";
                CohPnl.Visible = false;
            }
        }

        private void DiscountReceivedFromSuppliersToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.RecPayPartyFrm.Visible)
            {
                global::Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }
            else
            {
                My.MyProject.Forms.RecPayPartyFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.RecPayPartyFrm.Show();
                My.MyProject.Forms.RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)";
                My.MyProject.Forms.RecPayPartyFrm.ActLBL.Text = "Discount Received";
                CohPnl.Visible = false;
            }
        }

        private void WriteOffUncollectableBillsToolStripMenuItem_Click(object sender, global::System.EventArgs e)
        {
            if (My.MyProject.Forms.RecPayPartyFrm.Visible)
            {
                global::Microsoft.VisualBasic.Interaction.MsgBox("Please Close The Opened Voucher.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }
            else
            {
                My.MyProject.Forms.RecPayPartyFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.RecPayPartyFrm.Show();
                My.MyProject.Forms.RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)";
                My.MyProject.Forms.RecPayPartyFrm.ActLBL.Text = "Write Off";
                CohPnl.Visible = false;
            }
        }

        private void NorranixBtn_Click(object sender, global::System.EventArgs e)
        {
            if (global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(My.MyProject.Forms.MdiMainFrm.NorranixTxt.Text, "Enable", false) != 0)
            {
                global::Microsoft.VisualBasic.Interaction.MsgBox("Norranix Report is an add-on module and requires a separate license. Please contact the DordaFen team to activate this feature.", global::Microsoft.VisualBasic.MsgBoxStyle.OkOnly);
            }
            else
            {
                My.MyProject.Forms.NorranixRpt.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NorranixRpt.Show();
                nhraframe.Visible = false;
            }
        }

        private void StockTransferReqBtn_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.StockTransferRequestDashboardFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.StockTransferRequestDashboardFrm.Show();
            My.MyProject.Forms.StockTransferRequestDashboardFrm.importBtn.Visible = false;
        }

        private void WipBtn_Click(object sender, global::System.EventArgs e)
        {
            My.MyProject.Forms.WIP_Dashboard.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.WIP_Dashboard.Show();
            Panel1.Visible = false;
        }
    }
}
