namespace DordaFen
{
    using System;
    using System.Drawing;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using Microsoft.VisualBasic.PowerPacks;
    using System.Data.SqlClient;
    using System.Windows.Forms;

    public partial class ImportingFrmV3 : System.Windows.Forms.Form
    {
        private void ImportingFrm_Load(object sender, EventArgs e)
        {
            UnitConvertionHeadTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.UnitConvertionHeadTableAdapter.Fill(this.DordaFenDBDataSet.UnitConvertionHead);
            this.TransactionsTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.TransactionSingleTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.VoucherSettingTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            ItemHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);
            this.VoucherSettingTBLTableAdapter.Fill(this.DordaFenDBDataSet.VoucherSettingTBL);
            this.TransactionSingleTBLDataGridView.Visible = false;
            this.TransactionsTBLDataGridView1.Visible = false;
            this.ProcessBtn.Enabled = false;
            this.ImportAgainBtn.Enabled = false;
            TopMost = true;
        }
        private void DeliveryNoteBtn_Click(object sender, EventArgs e)
        {

        }
        private void ImpQotBtn_Click(object sender, EventArgs e)
        {

        }
        private void SalesOrderBtn_Click(object sender, EventArgs e)
        {

        }
        private void JobcardBtn_Click(object sender, EventArgs e)
        {

        }
        private void ReceiptNoteBtn_Click(object sender, EventArgs e)
        {

        }

        private void PurchaseOrderBtn_Click(object sender, EventArgs e)
        {

        }
        private void SalesBtn_Click(object sender, EventArgs e)
        {
        }

        private void TransactionSingleTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {

        }
        private void TransactionsTBLDataGridView1_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {

        }

        private void Button1_Click(object sender, EventArgs e)
        {

        }


        private void ImportingFrm_Activated(object sender, EventArgs e)
        {
            RectangleShape2.Width = Width;
            RectangleShape2.Height = Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(this.DordaFenDBDataSet.TransactionSingleTBL,
                                                                        MSVoucherTypeToolStripTextBox.Text,
                                                                        MSParytToolStripTextBox.Text,
                                                                        MSBranchToolStripTextBox.Text,
                                                                        MSProcessStatusToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void TransactionSingleTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            TransactionsTBLTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            this.TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(this.DordaFenDBDataSet.TransactionsTBL, Convert.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value), DordaFen.My.MyProject.Forms.MainTransaction2.PartyMain.Text, DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            VoucherSettingTBLBindingSource.Filter = Convert.ToString("VoucherName = '" + TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value + "'and VoucherBranch ='" + DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'");
            TransactionsTBLBindingSource.Filter = Convert.ToString("MInvNo = '" + TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value + "'and MVoucherName ='" + TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value + "'and MBranch ='" + TransactionSingleTBLDataGridView.CurrentRow.Cells[4].Value + "'");
            TransactionsTBLDataGridView1.Visible = true;
            this.ProcessBtn.Enabled = true;
            this.ImportAgainBtn.Enabled = true;
            int cc2rowc2Convertcc2Val;
            cc2rowc2Convertcc2Val = (int)Conversion.Val(TransactionsTBLDataGridView1.RowCount + 1);
            TransactionsTBLBindingSource.MoveFirst();
            {
                var forEndVar = (int)cc2rowc2Convertcc2Val;
                for (int i = 1; i < forEndVar; i++)
                {
                    var k = Convert.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value);
                    if (Operators.CompareString(k, "Imported", false) == 0)
                        TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.Pink;
                    else
                    {
                        TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = Color.White;
                    }
                    TransactionsTBLBindingSource.MoveNext();
                }
            }

            CheckBox1.Checked = false;
            ImportAgainBtn.Visible = false;
        }

        private void FillByMSVoucherTypeMSParytMSBranchToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(this.DordaFenDBDataSet.TransactionSingleTBL,
                                                                        MSVoucherTypeToolStripTextBox1.Text,
                                                                        MSParytToolStripTextBox1.Text,
                                                                        MSBranchToolStripTextBox1.Text);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void Button4_Click(object sender, EventArgs e)
        {
        }

        private void FillByMVoucherNameMPartyMBranchToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(this.DordaFenDBDataSet.TransactionsTBL,
                                                                        MVoucherNameToolStripTextBox1.Text,
                                                                        MPartyToolStripTextBox1.Text,
                                                                        MBranchToolStripTextBox1.Text);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(ex.Message);
            }
        }

        private void ShowItemsBtn_Click(object sender, EventArgs e)
        {

        }

        private void SelectAllBtn_Click(object sender, EventArgs e)
        {
            int cc2rowc2Convertcc2Val;
            cc2rowc2Convertcc2Val = (int)Conversion.Val(TransactionsTBLDataGridView1.RowCount + 1);
            TransactionsTBLBindingSource.MoveFirst();
            {
                var forEndVar = (int)cc2rowc2Convertcc2Val;
                for (int i = 1; i < forEndVar; i++)
                {
                    var k = Convert.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value);
                    if (Operators.CompareString(k, "Imported", false) != 0)
                        TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value = "Imported";

                    TransactionsTBLBindingSource.MoveNext();
                }
            }
        }

        private void CheckBox1_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox1.Checked)
                ImportAgainBtn.Visible = true;
            else
            {
                ImportAgainBtn.Visible = false;
            }
        }
    }
}
