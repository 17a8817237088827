namespace DordaFen
{
    public partial class OrderProcessingFrm : global::System.Windows.Forms.Form
    {
        private void TransactionSingleTBLDataGridView_CellContentClick(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
        {
        }

        private void TransactionsTBLDataGridView1_CellContentClick(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
        {
        }

        private void Button1_Click(object sender, global::System.EventArgs e)
        {
        }

        private void ImportingFrm_Activated(object sender, global::System.EventArgs e)
        {
            RectangleShape2.Width = this.Width;
            RectangleShape2.Height = this.Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }

        private void Button2_Click(object sender, global::System.EventArgs e)
        {
            this.Controls.Clear();
            this.Close();
        }

        private void FillByMSVoucherTypeMSParytMSBranchMSProcessStatusToolStripButton_Click(object sender, global::System.EventArgs e)
        {
            try
            {
                TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranchMSProcessStatus(DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox.Text, MSParytToolStripTextBox.Text, MSBranchToolStripTextBox.Text, MSProcessStatusToolStripTextBox.Text);
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::System.Exception msg = ex;
                global::System.Windows.Forms.MessageBox.Show(msg.Message);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void FillByMSVoucherTypeMSParytMSBranchToolStripButton_Click(object sender, global::System.EventArgs e)
        {
            try
            {
                TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSParytMSBranch(DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox1.Text, MSParytToolStripTextBox1.Text, MSBranchToolStripTextBox1.Text);
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::System.Exception msg = ex;
                global::System.Windows.Forms.MessageBox.Show(msg.Message);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void Button4_Click(object sender, global::System.EventArgs e)
        {
        }

        private void FillByMVoucherNameMPartyMBranchToolStripButton_Click(object sender, global::System.EventArgs e)
        {
            try
            {
                TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(DordaFenDBDataSet.TransactionsTBL, MVoucherNameToolStripTextBox1.Text, MPartyToolStripTextBox1.Text, MBranchToolStripTextBox1.Text);
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::System.Exception msg = ex;
                global::System.Windows.Forms.MessageBox.Show(msg.Message);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void ShowItemsBtn_Click(object sender, global::System.EventArgs e)
        {
        }

        private void SelectAllBtn_Click(object sender, global::System.EventArgs e)
        {
            int MyLastRowNO = TransactionsTBLDataGridView1.RowCount + 1;
            TransactionsTBLBindingSource.MoveFirst();
            int num = 1;
            while ((double)num < global::Microsoft.VisualBasic.Conversion.Val(MyLastRowNO))
            {
                string x = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value);
                if (global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(x, "Imported", false) != 0)
                {
                    TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value = "Imported";
                }
                TransactionsTBLBindingSource.MoveNext();
                num = checked(num + 1);
            }
        }

        private void ReportBtn_Click(object sender, global::System.EventArgs e)
        {
            Panel3.Width = 1216;
            TabControl1.Visible = true;
            RadioButton5.Visible = true;
            RadioButton6.Visible = true;
            RadioButton7.Visible = true;
            RadioButton8.Visible = true;
        }

        private void Button4_Click_1(object sender, global::System.EventArgs e)
        {
            Panel3.Width = 111;
            OrderPnl.Visible = false;
        }

        private void OrderTakingBtn_Click(object sender, global::System.EventArgs e)
        {
            if (!OrderPnl.Visible)
            {
                Panel3.Width = 1216;
                TabControl1.Visible = false;
                RadioButton5.Visible = false;
                RadioButton6.Visible = false;
                RadioButton7.Visible = false;
                RadioButton8.Visible = false;
                OrderPnl.Visible = true;
                SearchText2.Focus();
            }
            else
            {
                OrderPnl.Visible = false;
                Panel3.Width = 1216;
                TabControl1.Visible = true;
                RadioButton5.Visible = true;
                RadioButton6.Visible = true;
                RadioButton7.Visible = true;
                RadioButton8.Visible = true;
            }
        }

        private void ShowAllBtn_Click(object sender, global::System.EventArgs e)
        {
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'and MSProcessStatus <>'Imported'";
            TransactionSingleTBLDataGridView.Visible = true;
            Panel3.Width = 111;
        }

        private void FillByMSVoucherTypeMSBranchToolStripButton_Click(object sender, global::System.EventArgs e)
        {
            try
            {
                TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(DordaFenDBDataSet.TransactionSingleTBL, MSVoucherTypeToolStripTextBox2.Text, MSBranchToolStripTextBox2.Text);
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::System.Exception msg = ex;
                global::System.Windows.Forms.MessageBox.Show(msg.Message);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void TransactionSingleTBLDataGridView_CellEnter(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
        {
            TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TransactionsTBLTableAdapter.FillByMVoucherNameMPartyMBranch(DordaFenDBDataSet.TransactionsTBL, global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value), global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(TransactionSingleTBLDataGridView.CurrentRow.Cells[8].Value), My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            VoucherSettingTBLBindingSource.Filter = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject("VoucherName = '", TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value), "'and VoucherBranch ='"), My.MyProject.Forms.MdiMainFrm.branchlbl.Text), "'"));
            TransactionsTBLBindingSource.Filter = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject(global::Microsoft.VisualBasic.CompilerServices.Operators.ConcatenateObject("MInvNo = '", TransactionSingleTBLDataGridView.CurrentRow.Cells[2].Value), "'and MVoucherName ='"), TransactionSingleTBLDataGridView.CurrentRow.Cells[1].Value), "'and MBranch ='"), TransactionSingleTBLDataGridView.CurrentRow.Cells[4].Value), "'"));
            TransactionsTBLDataGridView1.Visible = true;
            ProcessBtn.Enabled = true;
            int myLastRowno = TransactionsTBLDataGridView1.RowCount + 1;
            TransactionsTBLBindingSource.MoveFirst();
            int num = 1;
            while ((double)num < global::Microsoft.VisualBasic.Conversion.Val(myLastRowno))
            {
                string x = global::Microsoft.VisualBasic.CompilerServices.Conversions.ToString(TransactionsTBLDataGridView1.CurrentRow.Cells[62].Value);
                if (global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(x, "Imported", false) == 0)
                {
                    TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = global::System.Drawing.Color.Pink;
                }
                else
                {
                    TransactionsTBLDataGridView1.CurrentRow.DefaultCellStyle.BackColor = global::System.Drawing.Color.White;
                }
                TransactionsTBLBindingSource.MoveNext();
                num = checked(num + 1);
            }
            CheckBox1.Checked = false;
            ImportAgainBtn.Visible = false;
        }

        private void AreaWiseBtn_Click(object sender, global::System.EventArgs e)
        {
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'and MSProcessStatus <>'Imported'and MSArea ='" + ComboBox1.Text + "'";
            TransactionSingleTBLDataGridView.Visible = true;
            Panel3.Width = 111;
        }

        private void FillByLedLedgerTypeToolStripButton_Click(object sender, global::System.EventArgs e)
        {
            try
            {
                LedgerHeadTblTableAdapter.FillByLedLedgerType(DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text);
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::System.Exception msg = ex;
                global::System.Windows.Forms.MessageBox.Show(msg.Message);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void CustomerWistBtn_Click(object sender, global::System.EventArgs e)
        {
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            TransactionSingleTBLBindingSource.Filter = "MSVoucherType = 'Sales Order'and MSBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'and MSProcessStatus <>'Imported'and MSParyt ='" + LedNameComboBox.Text.Replace("'", "''") + "'";
            TransactionSingleTBLDataGridView.Visible = true;
            Panel3.Width = 111;
        }

        private void StatusCheck_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (StatusCheck.Checked)
            {
                DeliverdOrNonDeliverdCMB.Enabled = true;
            }
            else
            {
                DeliverdOrNonDeliverdCMB.Enabled = false;
            }
        }

        private void AreaCheck_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (AreaCheck.Checked)
            {
                AreaCmb.Enabled = true;
            }
            else
            {
                AreaCmb.Enabled = false;
            }
        }

        private void PartyChk_CheckedChanged(object sender, global::System.EventArgs e)
        {
            if (PartyChk.Checked)
            {
                PartyCmb.Enabled = true;
            }
            else
            {
                PartyCmb.Enabled = false;
            }
        }

        private void CustomRptBtn_Click(object sender, global::System.EventArgs e)
        {
            TransactionSingleTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            TransactionSingleTBLTableAdapter.FillByMSVoucherTypeMSBranch(DordaFenDBDataSet.TransactionSingleTBL, "Sales Order", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            if (StatusCheck.Checked & AreaCheck.Checked & PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSProcessStatus = '" + DeliverdOrNonDeliverdCMB.Text + "'" + "and MSParyt = '" + PartyCmb.Text + "'" + "and MSArea = '" + AreaCmb.Text + "'";
            }
            if (!StatusCheck.Checked & !AreaCheck.Checked & !PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'";
            }
            if (StatusCheck.Checked & !AreaCheck.Checked & !PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSProcessStatus = '" + DeliverdOrNonDeliverdCMB.Text + "'";
            }
            if (StatusCheck.Checked & AreaCheck.Checked & !PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSProcessStatus = '" + DeliverdOrNonDeliverdCMB.Text + "'" + "and MSArea = '" + AreaCmb.Text + "'";
            }
            if (StatusCheck.Checked & !AreaCheck.Checked & PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSProcessStatus = '" + DeliverdOrNonDeliverdCMB.Text + "'" + "and MSParyt = '" + PartyCmb.Text + "'";
            }
            if (!StatusCheck.Checked & AreaCheck.Checked & !PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSArea = '" + AreaCmb.Text + "'";
            }
            if (StatusCheck.Checked & AreaCheck.Checked & !PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSProcessStatus = '" + DeliverdOrNonDeliverdCMB.Text + "'" + "and MSArea = '" + AreaCmb.Text + "'";
            }
            if (!StatusCheck.Checked & AreaCheck.Checked & PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSParyt = '" + PartyCmb.Text + "'" + "and MSArea = '" + AreaCmb.Text + "'";
            }
            if (!StatusCheck.Checked & !AreaCheck.Checked & PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSParyt = '" + PartyCmb.Text + "'";
            }
            if (StatusCheck.Checked & !AreaCheck.Checked & PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSProcessStatus = '" + DeliverdOrNonDeliverdCMB.Text + "'" + "and MSParyt = '" + PartyCmb.Text + "'";
            }
            if (!StatusCheck.Checked & AreaCheck.Checked & PartyChk.Checked)
            {
                TransactionSingleTBLBindingSource.Filter = "MSDate >= '" + DateTimePicker1.Text + "'" + "and MSDate <='" + DateTimePicker2.Text + "'" + "and MSVoucherType = 'Sales Order'" + "and MSBranch = '" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'" + "and MSParyt = '" + PartyCmb.Text + "'" + "and MSArea = '" + AreaCmb.Text + "'";
            }
            TransactionSingleTBLDataGridView.Visible = true;
            Panel3.Width = 111;
        }

        private void RadioButton5_CheckedChanged(object sender, global::System.EventArgs e)
        {
            TabControl1.SelectedIndex = 0;
        }

        private void RadioButton6_CheckedChanged(object sender, global::System.EventArgs e)
        {
            TabControl1.SelectedIndex = 1;
        }

        private void RadioButton7_CheckedChanged(object sender, global::System.EventArgs e)
        {
            TabControl1.SelectedIndex = 2;
        }

        private void RadioButton8_CheckedChanged(object sender, global::System.EventArgs e)
        {
            TabControl1.SelectedIndex = 3;
        }

        private void OrderTakingBtn2_Click(object sender, global::System.EventArgs e)
        {
            Cursor = System.Windows.Forms.Cursors.WaitCursor;
            My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.MainTransaction2.Show();
            My.MyProject.Forms.MainTransaction2.TittleHead.Text = "Sales Order";
            Cursor = System.Windows.Forms.Cursors.Default;
        }

        private void LedAreaTextBox_TextChanged(object sender, global::System.EventArgs e)
        {
        }

        private void SearchText2_TextChanged(object sender, global::System.EventArgs e)
        {
            global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            try
            {
                if (global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(ItemSearchModeComboBox.Text, "Search By Name", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedName Like '%" + SearchText2.Text + "%'";
                }
                if (global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(ItemSearchModeComboBox.Text, "Search By ID", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedgID Like '%" + SearchText2.Text + "%'";
                }
                if (global::Microsoft.VisualBasic.CompilerServices.Operators.CompareString(ItemSearchModeComboBox.Text, "Search By Mob", false) == 0)
                {
                    LedgerHeadTblBindingSource.Filter = "LedLedgerType = 'Customer'and LedMobNo Like '%" + SearchText2.Text + "%'";
                }
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void LedgerHeadTblDataGridView_CellEnter(object sender, global::System.Windows.Forms.DataGridViewCellEventArgs e)
        {
            global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();

            try
            {
                AreaPartyTBLBindingSource.Filter = "PartyAreaName = '" + LedAreaTextBox.Text + "'";
            }
            catch (global::System.Exception ex)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
        }

        private void Button16_Click(object sender, global::System.EventArgs e)
        {
            OrderPnl.Visible = false;
        }

        private void ItemSearchModeComboBox_SelectedIndexChanged(object sender, global::System.EventArgs e)
        {
            SearchText2.Focus();
        }
    }
}
