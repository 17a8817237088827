using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class RecPayPartyFrm : System.Windows.Forms.Form
    {
        private void DeleteInv_Click(object sender, System.EventArgs e)
        {
            if (LedStatementLockStatusTextBox.Text == "Locked" & DateTime.Compare(PostingDate.Value, LedStatementLockDateDateTimePicker.Value) <= 0)
            {
                Interaction.MsgBox("Cant delete this voucher, Statement locked on this account.", MsgBoxStyle.OkOnly, null);
            }
            else if (LedgerVoucherTBLDataGridView.RowCount == 0 | Alter.Checked == false)
            {
                Interaction.MsgBox("Cant Delete Empty Voucher.", MsgBoxStyle.OkOnly, null);
            }
            else
            {
                if (BVSettleDataGridView.RowCount == 0)
                {
                    switch (Interaction.MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message"))
                    {
                        case MsgBoxResult.Yes:
                            {
                                var con = new System.Data.SqlClient.SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");
                                My.MyProject.Forms.MdiMainFrm.MainDate.Value = DateTime.Now;
                                My.MyProject.Forms.MdiMainFrm.MainTime.Value = DateTime.Now;
                                var cmd = new System.Data.SqlClient.SqlCommand(@"insert into ActivityMonitor2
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
@AAMNotes)", con);
                                cmd.Parameters.Add("@AAMDate", System.Data.SqlDbType.Date).Value = VCDate.Value;
                                cmd.Parameters.Add("@AAMDateTime", System.Data.SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.MainDate.Text + " - " + My.MyProject.Forms.MdiMainFrm.MainTime.Text;
                                cmd.Parameters.Add("@AAMPCName", System.Data.SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.PCNameTxt.Text;
                                cmd.Parameters.Add("@AAMUser", System.Data.SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.UserLBL.Text;
                                cmd.Parameters.Add("@AAMAction", System.Data.SqlDbType.VarChar).Value = "Delete";
                                cmd.Parameters.Add("@AAMBranch", System.Data.SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
                                cmd.Parameters.Add("@AAMVCType", System.Data.SqlDbType.VarChar).Value = RuntimeHelpers.GetObjectValue(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value);
                                cmd.Parameters.Add("@AAMVCName", System.Data.SqlDbType.VarChar).Value = TittleHead.Text;
                                cmd.Parameters.Add("@AAMVCNo", System.Data.SqlDbType.VarChar).Value = VcNoTxt.Text;
                                cmd.Parameters.Add("@AAMNotes", System.Data.SqlDbType.VarChar).Value = " Net Amount : " + BillAmountNet.Text;
                                if (con.State == System.Data.ConnectionState.Open)
                                {
                                    con.Close();
                                }
                                con.Open();
                                if (cmd.ExecuteNonQuery() == 1)
                                {
                                }
                                else
                                {
                                    Interaction.MsgBox("Error", MsgBoxStyle.OkOnly, null);
                                }

                                con.Close();
                                con2.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                                if (con2.State == System.Data.ConnectionState.Open)
                                    con2.Close();
                                con2.Open();
                                var tran = con2.BeginTransaction();
                                try
                                {
                                cmd2 = con2.CreateCommand();
                                cmd2.Transaction = tran;
                                cmd2.CommandType = System.Data.CommandType.Text;
                                cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VcNo and LedSinBranch = @Branch and LedSinVoucherName = @VcName";
                                cmd2.Parameters.AddWithValue("@VcNo", VcNoTxt.Text);
                                cmd2.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                                cmd2.Parameters.AddWithValue("@VcName", TittleHead.Text);
                                cmd2.ExecuteNonQuery();
                                con3.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                                if (con3.State == System.Data.ConnectionState.Open)
                                    con3.Close();
                                con3.Open();
                                cmd3 = con2.CreateCommand();
                                cmd3.Transaction = tran;
                                cmd3.CommandType = System.Data.CommandType.Text;
                                cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VcNo and LedBranch = @Branch and LedVoucherName = @VcName";
                                cmd3.Parameters.AddWithValue("@VcNo", VcNoTxt.Text);
                                cmd3.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                                cmd3.Parameters.AddWithValue("@VcName", TittleHead.Text);
                                cmd3.ExecuteNonQuery();
                                tran.Commit();
                                }
                                catch
                                {
                                    tran.Rollback();
                                    con2.Close();
                                    con3.Close();
                                    throw;
                                }
                                con2.Close();
                                con3.Close();
                                Validate();
                                LedgerMainTBLBindingSource.EndEdit();
                                LedgerMainTBLTableAdapter.Update(DordaFenDBDataSet);
                                Validate();
                                BVSettleBindingSource.EndEdit();
                                BVSettleTableAdapter.Update(DordaFenDBDataSet);
                                Close();

                                // clear the reference of all opened sql connection 
                                System.Data.SqlClient.SqlConnection.ClearAllPools();
                                break;
                            }

                        case MsgBoxResult.Cancel:
                            {
                                break;
                            }
                        case MsgBoxResult.No:
                            {
                                break;
                            }
                    }
                }
                else
                {
                    Interaction.MsgBox("Please delete settlement before delete", MsgBoxStyle.OkOnly, null);
                }
            }
        }

        private void AttachDocBtn_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.AttachDocFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.AttachDocFrm.HeadTxt.Text = "Transactions";
            My.MyProject.Forms.AttachDocFrm.DocNameTxt.Text = TittleHead.Text;
            My.MyProject.Forms.AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text;
            My.MyProject.Forms.AttachDocFrm.Show();
            FormStrip.Visible = false;
        }

        private void MoveBackBtn_Click(object sender, System.EventArgs e)
        {
            VcNoTxt.Text = Conversions.ToString(Conversion.Val(VcNoTxt.Text) - 1);
            Alter.Checked = false;
            loadclktimer.Enabled = true;
        }

        private void MoveForwordBtn_Click(object sender, System.EventArgs e)
        {
            VcNoTxt.Text = Conversions.ToString(Conversion.Val(VcNoTxt.Text) + 1);
            Alter.Checked = false;
            loadclktimer.Enabled = true;
        }
        private void VCDate_ValueChanged(object sender, EventArgs e)
        {

        }
        private void VCDate_LostFocus(object sender, EventArgs e)
        {
            PostingDate.Text = VCDate.Text;
        }

        private void RecPayFrm_Closed(object sender, EventArgs e)
        {
            TempVcno.Text = "";
        }

        private void SearchText2_TextChanged(object sender, EventArgs e)
        {
            if (SearchText2.Text != "")
                LedgerHeadTblDataGridView.Visible = true;
            else
                LedgerHeadTblDataGridView.Visible = false;
            try
            {
                if (Operators.CompareString(VoucherTypeLabel1.Text, "Receipt (Customers)", false) == 0)
                {
                    if (Operators.CompareString(ItemSearchModeComboBox.Text, "Search By Name", false) == 0)
                    {
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Customer'and LedName Like '%" + SearchText2.Text + "%'";
                    }

                    if (Operators.CompareString(ItemSearchModeComboBox.Text, "Search By ID", false) == 0)
                    {
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Customer'and LedgID Like '%" + SearchText2.Text + "%'";
                    }

                    if (Operators.CompareString(ItemSearchModeComboBox.Text, "Search By Mob", false) == 0)
                    {
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Customer'and LedMobNo Like '%" + SearchText2.Text + "%'";
                    }
                }

                if (Operators.CompareString(VoucherTypeLabel1.Text, "Payment (Suppliers)", false) == 0)
                {
                    if (Operators.CompareString(ItemSearchModeComboBox.Text, "Search By Name", false) == 0)
                    {
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Supplier'and LedName Like '%" + SearchText2.Text + "%'";
                    }

                    if (Operators.CompareString(ItemSearchModeComboBox.Text, "Search By ID", false) == 0)
                    {
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Supplier'and LedgID Like '%" + SearchText2.Text + "%'";
                    }

                    if (Operators.CompareString(ItemSearchModeComboBox.Text, "Search By Mob", false) == 0)
                    {
                        LedgerHeadTblBindingSource.Filter = "LedLedgerType ='Supplier'and LedMobNo Like '%" + SearchText2.Text + "%'";
                    }
                }
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        private void LedgerVoucherTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void LedgerVoucherTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            CellNoTxt.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentCell.ColumnIndex);
        }

        private void LedgerVoucherTBLDataGridView_CellEndEdit(object sender, DataGridViewCellEventArgs e)
        {
            if (Operators.CompareString(CellNoTxt.Text, "13", false) == 0 | Operators.CompareString(CellNoTxt.Text, "14", false) == 0)
            {
                {
                    var withBlock = LedgerVoucherTBLDataGridView;
                    withBlock.CurrentRow.Cells[15].Value = Operators.DivideObject(Operators.MultiplyObject(withBlock.CurrentRow.Cells[13].Value, withBlock.CurrentRow.Cells[14].Value), 100);
                }

                {
                    var withBlock1 = LedgerVoucherTBLDataGridView;
                    withBlock1.CurrentRow.Cells[16].Value = Operators.AddObject(withBlock1.CurrentRow.Cells[13].Value, withBlock1.CurrentRow.Cells[15].Value);
                }

                string Total = Conversions.ToString(0);

                string formatstring;
                int Counter;
                var loopTo = checked(LedgerVoucherTBLDataGridView.RowCount - 1);
                for (Counter = 0; Counter <= loopTo; Counter++)
                    Total = Conversions.ToString(Operators.AddObject(Total, LedgerVoucherTBLDataGridView.Rows[Counter].Cells[16].Value));

                BillAmountNet.Text = Total;
                formatstring = @"{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                BillAmountNet.Text = string.Format(formatstring, Conversions.ToDouble(BillAmountNet.Text));
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", string.Empty);
            }

            if (Operators.CompareString(CellNoTxt.Text, "16", false) == 0)
            {
                string str1 = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[16].Value);
                string v1 = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[14].Value);
                {
                    var withBlock2 = LedgerVoucherTBLDataGridView;
                    withBlock2.CurrentRow.Cells[13].Value = Conversion.Val(Conversions.ToString(Conversion.Val(str1) / Conversion.Val(Conversions.ToString(Conversion.Val(v1) + 100)) * 100d));
                }

                {
                    var withBlock3 = LedgerVoucherTBLDataGridView;
                    withBlock3.CurrentRow.Cells[15].Value = Operators.DivideObject(Operators.MultiplyObject(withBlock3.CurrentRow.Cells[13].Value, withBlock3.CurrentRow.Cells[14].Value), 100);
                }

                string Total1 = Conversions.ToString(0);

                string formatstring1;
                int Counter1;
                var loopTo1 = checked(LedgerVoucherTBLDataGridView.RowCount - 1);
                for (Counter1 = 0; Counter1 <= loopTo1; Counter1++)
                    Total1 = Conversions.ToString(Operators.AddObject(Total1, LedgerVoucherTBLDataGridView.Rows[Counter1].Cells[16].Value));

                BillAmountNet.Text = Total1;
                formatstring1 = @"{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                BillAmountNet.Text = string.Format(formatstring1, Conversions.ToDouble(BillAmountNet.Text));
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", string.Empty);
            }
        }

        private void RecPayFrm_KeyDown(object sender, KeyEventArgs e)
        {
            if (!LedgerHeadTblDataGridView.Visible & e.KeyCode == Keys.Return & LedgerVoucherTBLDataGridView.Focused & Conversions.ToBoolean(Operators.CompareString(CellNoTxt.Text, "16", false)))
            {
                SendKeys.Send("{TAB}");
                e.Handled = true;
            }

            if (LedgerHeadTblDataGridView.Visible & !(LedgerHeadTblDataGridView.RowCount == Conversions.ToDouble("0")) & e.KeyCode == Keys.Return)
                AddBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);

            if (!LedgerHeadTblDataGridView.Visible & e.KeyCode == Keys.Return & LedgerVoucherTBLDataGridView.Focused & Operators.CompareString(CellNoTxt.Text, "16", false) == 0)
                SearchText2.Focus();

            if (e.Control && e.KeyCode == Keys.F)
                SearchText2.Focus();
            if (e.KeyCode == Keys.Down)
                LedgerHeadTblDataGridView.Focus();
            if (e.KeyCode == Keys.Up)
                LedgerHeadTblDataGridView.Focus();

            if (e.KeyCode == Keys.Escape)
                Button4_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void MOPClosBtn_Click(object sender, EventArgs e)
        {
            GroupBox2.Visible = false;
        }

        private void Button29_Click(object sender, EventArgs e)
        {
            SearchText2.Focus();
        }

        private void BalanceBtn_Click(object sender, EventArgs e)
        {
            Cursor = Cursors.WaitCursor;
            {
                var withBlock = LedgerMainTBLTableAdapter;
                withBlock.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
                withBlock.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, Accounts.Text);
            }

            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'and LedDate <='" + DateTimePicker2.Text + "'and LedLedgerName ='" + Accounts.Text + "'and LedBranch ='" + My.MyProject.Forms.MdiMainFrm.branchlbl.Text + "'";
            string dr = Conversions.ToString(0);
            int Counter;
            var loopTo = checked(LedgerMainTBLDataGridView1.RowCount - 1);
            for (Counter = 0; Counter <= loopTo; Counter++)
                dr = Conversions.ToString(Operators.AddObject(dr, LedgerMainTBLDataGridView1.Rows[Counter].Cells[1].Value));
            string str1 = dr;
            string cr = Conversions.ToString(0);

            int Counter1;
            var loopTo1 = checked(LedgerMainTBLDataGridView1.RowCount - 1);
            for (Counter1 = 0; Counter1 <= loopTo1; Counter1++)
                cr = Conversions.ToString(Operators.AddObject(cr, LedgerMainTBLDataGridView1.Rows[Counter1].Cells[2].Value));
            string str2 = cr;
            Button13.Text = Conversions.ToString(Conversion.Val(str1) - Conversion.Val(str2));
            Cursor = Cursors.Default;
        }

        private void FillByLedLedgerNameToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.FillByLedLedgerName(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox.Text);
            }
            // if we get an error exit and let us know 
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                System.Exception ex1 = ex;
                MessageBox.Show(ex1.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void LinkLabel4_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            Close();

            // clear the reference of all opened sql connection 
            System.Data.SqlClient.SqlConnection.ClearAllPools();
            My.MyProject.Forms.MenueFrm.Timer1.Enabled = true;
        }

        private void LedgerVoucherTBLDataGridView_DataError(object sender, DataGridViewDataErrorEventArgs e)
        {

            if (e.Context == DataGridViewDataErrorContexts.Commit)
            {
                MessageBox.Show("Commit error");
            }

            if (e.Context == DataGridViewDataErrorContexts.CurrentCellChange)
            {
                MessageBox.Show("Cell change");
            }

            if (e.Context == DataGridViewDataErrorContexts.Parsing)
            {
                MessageBox.Show("parsing error");
            }

            if (e.Context == DataGridViewDataErrorContexts.LeaveControl)
            {
                MessageBox.Show("leave control error");
            }

            if (e.Exception is ConstraintException)
            {
                var view = (DataGridView)sender;
                view.Rows[e.RowIndex].ErrorText = "an error";
                view.Rows[e.RowIndex].Cells[e.ColumnIndex].ErrorText = "an error";
                Interaction.MsgBox("error", MsgBoxStyle.OkOnly, null);
                e.ThrowException = false;
            }
        }

        private void VcNoTxt_TextChanged(object sender, EventArgs e)
        {
            if (VcNoTxt.Text != "")
            {
                loadclktimer.Enabled = true;
            }
        }

        private void loadclktimer_Tick(object sender, EventArgs e)
        {
            LoadBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            loadclktimer.Enabled = false;
        }

        private void AllNonSettledToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                LedgerMainTBLTableAdapter.AllNonSettled(DordaFenDBDataSet.LedgerMainTBL, LedLedgerNameToolStripTextBox1.Text, LedBranchToolStripTextBox.Text, LedVoucherTypeToolStripTextBox.Text, LedVoucherType2ToolStripTextBox.Text, LedVoucherType3ToolStripTextBox.Text, LedVoucherType4ToolStripTextBox.Text, LedVoucherType5ToolStripTextBox.Text, LedStatusToolStripTextBox.Text);
            }
            // if we get an error exit and let us know 
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Exception ex1 = ex;
                MessageBox.Show(ex1.Message);
                ProjectData.ClearProjectError();
            }
        }
    }
}
