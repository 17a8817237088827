/*
 * Handles events on a receipt and payment form whose controls are shared by these handlers. A
 * checkbox shows or hides some ledger grid columns. A toolbar button refills the ledger table
 * using the filter boxes. A nonzero settled total locks the add and search controls, and also the
 * voucher loading and navigation controls unless Alter is checked. Two buttons open other forms
 * through the project's form registry.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class RecPayPartyFrm : Form
    {
        /// <summary>
        /// Toggles the same four columns by fixed index, so reordering the grid's columns changes
        /// which ones this affects.
        /// </summary>
        private void DetailsChk_CheckedChanged(object sender, EventArgs e)
        {
            if (DetailsChk.Checked)
            {
                LedgerMainTBLDataGridView.Columns[1].Visible = true;
                LedgerMainTBLDataGridView.Columns[7].Visible = true;
                LedgerMainTBLDataGridView.Columns[8].Visible = true;
                LedgerMainTBLDataGridView.Columns[14].Visible = true;
            }
            else
            {
                LedgerMainTBLDataGridView.Columns[1].Visible = false;
                LedgerMainTBLDataGridView.Columns[7].Visible = false;
                LedgerMainTBLDataGridView.Columns[8].Visible = false;
                LedgerMainTBLDataGridView.Columns[14].Visible = false;
            }
        }

        private void FillByAllStatusToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // The ten toolstrip box texts are passed positionally as query parameters, and any
                // exception from the fill is reported in a message box instead of propagating.
                LedgerMainTBLTableAdapter.FillByAllStatus(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox4.Text, LedBranchToolStripTextBox3.Text, LedVoucherTypeToolStripTextBox3.Text, LedVoucherType2ToolStripTextBox3.Text, LedVoucherType3ToolStripTextBox3.Text, LedVoucherType4ToolStripTextBox3.Text, LedVoucherType5ToolStripTextBox3.Text, LedVoucherType6ToolStripTextBox1.Text, LedVoucherType7ToolStripTextBox1.Text, LedStatusToolStripTextBox1.Text);
            }
            catch (Exception ex)
            {
                // SetProjectError and ClearProjectError keep Visual Basic's Err object in step
                // with the caught exception.
                ProjectData.SetProjectError(ex);
                Exception e2 = ex;
                MessageBox.Show(e2.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void SettledTot_TextChanged(object sender, EventArgs e)
        {
            // Val reads only a leading number, so empty or non-numeric text counts as zero and
            // re-enables the controls, while "150.5" disables them.
            if (Conversion.Val(SettledTot.Text) != 0.0)
            {
                SearchText2.Enabled = false;
                AddBtn.Enabled = false;
                // With Alter checked, the load and navigation controls are left untouched in
                // either branch.
                if (!Alter.Checked)
                {
                    LoadBtn.Enabled = false;
                    VcNoTxt.Enabled = false;
                    MoveForwordBtn.Enabled = false;
                    MoveBackBtn.Enabled = false;
                }
            }
            else
            {
                SearchText2.Enabled = true;
                AddBtn.Enabled = true;
                if (!Alter.Checked)
                {
                    LoadBtn.Enabled = true;
                    VcNoTxt.Enabled = true;
                    MoveForwordBtn.Enabled = true;
                    MoveBackBtn.Enabled = true;
                }
            }
        }

        private void WipSelectBtn_Click(object sender, EventArgs e)
        {
            // The selection form is made a child of the main MDI window before it is shown.
            My.MyProject.Forms.SelectWIP.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.SelectWIP.Show();
        }

        private void AccTracking_Click(object sender, EventArgs e)
        {
            // Copies this form's title and voucher number into the tracking form's labels before
            // showing it, then keeps that form above other windows.
            My.MyProject.Forms.JV_Tracking.VoucherLBL.Text = TittleHead.Text;
            My.MyProject.Forms.JV_Tracking.VoucherNoLBL.Text = VcNoTxt.Text;
            My.MyProject.Forms.JV_Tracking.Show();
            My.MyProject.Forms.JV_Tracking.TopMost = true;
        }
    }
}
