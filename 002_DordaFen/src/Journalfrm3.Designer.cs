using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class Journalfrm3 : System.Windows.Forms.Form
    {

        private void BalanceBtn_Click(object sender, EventArgs e)
        {
            this.Cursor = Cursors.WaitCursor;
            LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            LedgerMainTBLTableAdapter.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, PayFromCombo.Text);
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedLedgerName ='" + PayFromCombo.Text.Replace("'", "''") + "'" + "and LedBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text.Replace("'", "''") + "'";
            string dr;
            string i = Conversions.ToString(0);
            var loopTo = checked(LedgerMainTBLDataGridView1.RowCount - 1);
            for (int s = 0; s <= loopTo; s++)
                i = Conversions.ToString(Operators.AddObject(i, LedgerMainTBLDataGridView1.Rows[s].Cells[1].Value));
            dr = i.ToString();
            string cr;
            string r = Conversions.ToString(0);
            var loopTo1 = checked(LedgerMainTBLDataGridView1.RowCount - 1);
            for (int s = 0; s <= loopTo1; s++)
                r = Conversions.ToString(Operators.AddObject(r, LedgerMainTBLDataGridView1.Rows[s].Cells[2].Value));
            cr = r.ToString();
            Button13.Text = Conversions.ToString(Conversion.Val(dr) - Conversion.Val(cr));
            this.Cursor = Cursors.Default;
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            this.Cursor = Cursors.WaitCursor;
            LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            LedgerMainTBLTableAdapter.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, LedgerCombo.Text);
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedLedgerName ='" + LedgerCombo.Text.Replace("'", "''") + "'" + "and LedBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text.Replace("'", "''") + "'";
            string dr;
            string i = Conversions.ToString(0);
            var loopTo = checked(LedgerMainTBLDataGridView1.RowCount - 1);
            for (int s = 0; s <= loopTo; s++)
                i = Conversions.ToString(Operators.AddObject(i, LedgerMainTBLDataGridView1.Rows[s].Cells[1].Value));
            dr = i.ToString();
            string cr;
            string r = Conversions.ToString(0);
            var loopTo1 = checked(LedgerMainTBLDataGridView1.RowCount - 1);
            for (int s = 0; s <= loopTo1; s++)
                r = Conversions.ToString(Operators.AddObject(r, LedgerMainTBLDataGridView1.Rows[s].Cells[2].Value));
            cr = r.ToString();
            Button2.Text = Conversions.ToString(Conversion.Val(dr) - Conversion.Val(cr));
            this.Cursor = Cursors.Default;
        }

        private void LedgerVoucherTBLDataGridView_DoubleClick(object sender, EventArgs e)
        {
            My.MyProject.Forms.JournalEditFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.JournalEditFrm.Show();
            My.MyProject.Forms.JournalEditFrm.VCDate.Enabled = false;
            My.MyProject.Forms.JournalEditFrm.PostingDate.Enabled = false;
            My.MyProject.Forms.JournalEditFrm.VCDate.Value = VCDate.Value;
            My.MyProject.Forms.JournalEditFrm.PostingDate.Value = PostingDate.Value;
            My.MyProject.Forms.JournalEditFrm.ChqNoTxt.Enabled = false;
            My.MyProject.Forms.JournalEditFrm.PayFromCombo.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[8].Value);
            My.MyProject.Forms.JournalEditFrm.LedgerCombo.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[9].Value);
            My.MyProject.Forms.JournalEditFrm.DescriptionTxt.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[12].Value);
            My.MyProject.Forms.JournalEditFrm.AmountTxt.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[13].Value);
        }

        private void LinkLabel4_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            Close();
            global::System.Data.SqlClient.SqlConnection.ClearAllPools();
            My.MyProject.Forms.MenueFrm.Timer1.Enabled = true;
        }

        private void LedgerVoucherTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void LedgerVoucherTBLDataGridView_DataError(object sender, DataGridViewDataErrorEventArgs e)
        {
            if (e.Context == DataGridViewDataErrorContexts.Commit)
                MessageBox.Show("Commit error");
            if (e.Context == DataGridViewDataErrorContexts.CurrentCellChange)
                MessageBox.Show("Cell change");
            if (e.Context == DataGridViewDataErrorContexts.Parsing)
                MessageBox.Show("parsing error");
            if (e.Context == DataGridViewDataErrorContexts.LeaveControl)
                MessageBox.Show("leave control error");
            if (e.Exception is ConstraintException)
            {
                var view = (DataGridView)sender;
                view.Rows[e.RowIndex].ErrorText = "an error";
                view.Rows[e.RowIndex].Cells[e.ColumnIndex].ErrorText = "an error";
                Interaction.MsgBox("error", MsgBoxStyle.OkOnly);
                e.ThrowException = false;
            }
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            BillAsignedPNL.Visible = false;
        }

        private void loadclicktimer_Tick(object sender, EventArgs e)
        {
            LoadBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            loadclicktimer.Enabled = false;
        }

        private void VcNoTxt_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(VcNoTxt.Text, "", false) != 0)
                loadclicktimer.Enabled = true;
        }

        private void VCActivity_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.VoucherActivity.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.VoucherActivity.Show();
        }

        private void WipSelectBtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.SelectWIP.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.SelectWIP.Show();
        }

        private void AccTracking_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.JV_Tracking.VoucherLBL.Text = TittleHead.Text;
            My.MyProject.Forms.JV_Tracking.VoucherNoLBL.Text = VcNoTxt.Text;
            My.MyProject.Forms.JV_Tracking.Show();
            My.MyProject.Forms.JV_Tracking.TopMost = true;
        }
    }
}
