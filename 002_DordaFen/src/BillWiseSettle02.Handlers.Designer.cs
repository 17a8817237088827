using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class BillWiseSettle02 : Form
    {
        internal virtual ToolStripLabel LedVoucherType4ToolStripLabel
        {
            get
            {
                return this._LedVoucherType4ToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType4ToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox LedVoucherType4ToolStripTextBox
        {
            get
            {
                return this._LedVoucherType4ToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType4ToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel LedVoucherType5ToolStripLabel
        {
            get
            {
                return this._LedVoucherType5ToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType5ToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox LedVoucherType5ToolStripTextBox
        {
            get
            {
                return this._LedVoucherType5ToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType5ToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel LedVoucherType6ToolStripLabel
        {
            get
            {
                return this._LedVoucherType6ToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType6ToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox LedVoucherType6ToolStripTextBox
        {
            get
            {
                return this._LedVoucherType6ToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType6ToolStripTextBox = value;
            }
        }

        internal virtual ToolStripLabel LedVoucherType7ToolStripLabel
        {
            get
            {
                return this._LedVoucherType7ToolStripLabel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType7ToolStripLabel = value;
            }
        }

        internal virtual ToolStripTextBox LedVoucherType7ToolStripTextBox
        {
            get
            {
                return this._LedVoucherType7ToolStripTextBox;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LedVoucherType7ToolStripTextBox = value;
            }
        }

        internal virtual ToolStripButton FillByAllToolStripButton
        {
            get
            {
                return this._FillByAllToolStripButton;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = new EventHandler(this.FillByAllToolStripButton_Click);
                ToolStripButton fillByAllToolStripButton = this._FillByAllToolStripButton;
                if (fillByAllToolStripButton != null)
                {
                    fillByAllToolStripButton.Click -= eventHandler;
                }

                this._FillByAllToolStripButton = value;
                fillByAllToolStripButton = this._FillByAllToolStripButton;
                if (fillByAllToolStripButton != null)
                {
                    fillByAllToolStripButton.Click += eventHandler;
                }
            }
        }

        private void MoveLbl_MouseMove(object sender, MouseEventArgs e)
        {
            if (drag)
            {
                this.Top = checked(Cursor.Position.Y - mousey);
                this.Left = checked(Cursor.Position.X - mousex);
            }
        }

        private void MoveLbl_MouseDown(object sender, MouseEventArgs e)
        {
            drag = true;
            mousex = checked(Cursor.Position.X - this.Left);
            mousey = checked(Cursor.Position.Y - this.Top);
        }

        private void MoveLbl_MouseUp(object sender, MouseEventArgs e)
        {
            drag = false;
            this.Refresh();
        }

        private void LedgerMainTBLBindingNavigatorSaveItem_Click(object sender, EventArgs e)
        {
            this.Validate();
            this.LedgerMainTBLBindingSource.EndEdit();
            this.TableAdapterManager.UpdateAll(this.DordaFenDBDataSet);
        }

        private void BillWiseSettle02_Load(object sender, EventArgs e)
        {
        }

        private void FillByLedLedgerNameLedBranchToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranch(this.DordaFenDBDataSet.LedgerMainTBL, this.LedLedgerNameToolStripTextBox.Text, this.LedBranchToolStripTextBox.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception ex = exception;
                int num = (int)MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void FillByLedLedgerNameLedBranchLedStatusToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedBranchLedStatus(this.DordaFenDBDataSet.LedgerMainTBL, this.LedLedgerNameToolStripTextBox1.Text, this.LedBranchToolStripTextBox1.Text, this.LedStatusToolStripTextBox.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception ex = exception;
                int num = (int)MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void FillByToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.BVSettleTableAdapter.FillBy(this.DordaFenDBDataSet.BVSettle, this.SettledVCTypeToolStripTextBox.Text, this.SettledVCNoToolStripTextBox.Text, this.BranchToolStripTextBox.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception ex = exception;
                int num = (int)MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void LedgerMainTBLDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void BVSettleDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        private void FillByMasterVoucherMasterVCNoBranchToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(this.DordaFenDBDataSet.BVSettle, this.MasterVoucherToolStripTextBox.Text, this.MasterVCNoToolStripTextBox.Text, this.BranchToolStripTextBox1.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception ex = exception;
                int num = (int)MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void Button1_Click(object sender, EventArgs e)
        {
        }

        private void BillWiseSettle02_Activated(object sender, EventArgs e)
        {
            ((Microsoft.VisualBasic.PowerPacks.SimpleShape)this.RectangleShape2).Width = this.Width;
            ((Microsoft.VisualBasic.PowerPacks.SimpleShape)this.RectangleShape2).Height = this.Height;
            ((Microsoft.VisualBasic.PowerPacks.SimpleShape)this.RectangleShape2).Left = 0;
            ((Microsoft.VisualBasic.PowerPacks.SimpleShape)this.RectangleShape2).Top = 0;
            this.BVSettleTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            this.BVSettleTableAdapter.FillByMasterVoucherMasterVCNoBranch(this.DordaFenDBDataSet.BVSettle, this.backvouchername.Text, this.backvoucherno.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
            string text = Conversions.ToString(0);
            int num = checked(this.BVSettleDataGridView.RowCount - 1);
            for (int i = 0; i <= num; i = checked(i + 1))
            {
                text = Conversions.ToString(Operators.AddObject(text, this.BVSettleDataGridView.Rows[i].Cells[4].Value));
            }
            this.SettledTot.Text = text;
            this.enteredamt.Text = this.backvoucheramt.Text;
            this.SettlecAmtt.Text = this.SettledTot.Text;
            this.BalAmtt.Text = Conversions.ToString(Conversion.Val(this.enteredamt.Text) - Conversion.Val(this.SettlecAmtt.Text));
            string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
            this.enteredamt.Text = string.Format(format, Conversions.ToDouble(this.enteredamt.Text));
            this.enteredamt.Text = this.enteredamt.Text.Replace(",", string.Empty);
            this.SettlecAmtt.Text = string.Format(format, Conversions.ToDouble(this.SettlecAmtt.Text));
            this.SettlecAmtt.Text = this.SettlecAmtt.Text.Replace(",", string.Empty);
            this.BalAmtt.Text = string.Format(format, Conversions.ToDouble(this.BalAmtt.Text));
            this.BalAmtt.Text = this.BalAmtt.Text.Replace(",", string.Empty);
            this.SettledTot.Text = string.Format(format, Conversions.ToDouble(this.SettledTot.Text));
            this.SettledTot.Text = this.SettledTot.Text.Replace(",", string.Empty);
            this.con.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
            if (this.con.State == ConnectionState.Open)
            {
                this.con.Close();
            }
            this.con.Open();
            this.cmd = this.con.CreateCommand();
            this.cmd.CommandType = CommandType.Text;
            this.cmd.CommandText = "SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @LedName";
            this.cmd.Parameters.AddWithValue("@LedName", this.crledtext.Text);
            this.cmd.ExecuteNonQuery();
            SqlDataReader sqlDataReader = this.cmd.ExecuteReader();
            if (sqlDataReader.Read())
            {
                this.crledgrouptxt.Text = sqlDataReader[0].ToString();
            }
            this.con.Close();
            this.con.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
            if (this.con.State == ConnectionState.Open)
            {
                this.con.Close();
            }
            this.con.Open();
            this.cmd = this.con.CreateCommand();
            this.cmd.CommandType = CommandType.Text;
            this.cmd.CommandText = "SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @LedName";
            this.cmd.Parameters.AddWithValue("@LedName", this.drledtxt.Text);
            this.cmd.ExecuteNonQuery();
            SqlDataReader sqlDataReader2 = this.cmd.ExecuteReader();
            if (sqlDataReader2.Read())
            {
                this.drledtergrouptxt.Text = sqlDataReader2[0].ToString();
            }
            this.con.Close();
            if (Operators.CompareString(this.crledgrouptxt.Text, "Customer", false) == 0 | Operators.CompareString(this.crledgrouptxt.Text, "Supplier", false) == 0)
            {
                this.partynametxt.Text = this.crledtext.Text;
            }
            else if (Operators.CompareString(this.drledtergrouptxt.Text, "Customer", false) == 0 | Operators.CompareString(this.drledtergrouptxt.Text, "Supplier", false) == 0)
            {
                this.partynametxt.Text = this.drledtxt.Text;
            }
            this.con.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
            if (this.con.State == ConnectionState.Open)
            {
                this.con.Close();
            }
            this.con.Open();
            this.cmd = this.con.CreateCommand();
            this.cmd.CommandType = CommandType.Text;
            this.cmd.CommandText = "SELECT LedLedgerType FROM LedgerHeadTbl WHERE LedName = @LedName";
            this.cmd.Parameters.AddWithValue("@LedName", this.partynametxt.Text);
            this.cmd.ExecuteNonQuery();
            SqlDataReader sqlDataReader3 = this.cmd.ExecuteReader();
            if (sqlDataReader3.Read())
            {
                this.partytype.Text = sqlDataReader3[0].ToString();
            }
            this.con.Close();
            this.LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            this.LedgerMainTBLTableAdapter.AllNonSettled(this.DordaFenDBDataSet.LedgerMainTBL, this.partynametxt.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Non Settled");
            this.LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            this.LedgerMainTBLTableAdapter.AllNonSettled(this.DordaFenDBDataSet.LedgerMainTBL, this.partynametxt.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Non Settled");
            this.RadioButton1.Checked = true;
            string text2 = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
            this.LedgerMainTBLDataGridView.Columns[7].DefaultCellStyle.Format = text2;
            this.LedgerMainTBLDataGridView.Columns[8].DefaultCellStyle.Format = text2;
            this.LedgerMainTBLDataGridView.Columns[14].DefaultCellStyle.Format = text2;
            this.LedgerMainTBLDataGridView.Columns[15].DefaultCellStyle.Format = text2;
            this.BVSettleDataGridView.Columns[4].DefaultCellStyle.Format = text2;
            this.DataGridView1.Columns[5].DefaultCellStyle.Format = text2;
            this.backvoucheramt.Text = string.Format(format, Conversions.ToDouble(this.backvoucheramt.Text));
            this.backvoucheramt.Text = this.backvoucheramt.Text.Replace(",", string.Empty);
            this.LedgerMainTBLDataGridView.Sort(this.LedgerMainTBLDataGridView.Columns[4], System.ComponentModel.ListSortDirection.Ascending);
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.MenueFrm.VouvhrTemp.Text = this.backvouchername.Text;
            Close();
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            this.Timer1.Enabled = false;
        }

        private void LedgerMainTBLDataGridView_CellEnter(object sender, DataGridViewCellEventArgs e)
        {
            this.SettleAmt.Text = Conversions.ToString(Conversion.Val(RuntimeHelpers.GetObjectValue(this.LedgerMainTBLDataGridView.CurrentRow.Cells[15].Value)));
            ProjectData.ClearProjectError();
            try
            {
                this.BillName.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[1].Value);
                this.BillNo.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[5].Value);
                this.totelsettlebill.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[14].Value);
                string format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                this.totelsettlebill.Text = string.Format(format, Conversions.ToDouble(this.totelsettlebill.Text));
                this.totelsettlebill.Text = this.totelsettlebill.Text.Replace(",", string.Empty);
                this.con5.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                if (this.con5.State == ConnectionState.Open)
                {
                    this.con5.Close();
                }
                this.con5.Open();
                this.cmd5 = this.con5.CreateCommand();
                this.cmd5.CommandType = CommandType.Text;
                this.cmd5.CommandText = "SELECT * FROM BVSettle where SettledVCName = @SettledVCName and SettledVCNo = @SettledVCNo and Branch = @Branch";
                this.cmd5.Parameters.AddWithValue("@SettledVCName", Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[1].Value));
                this.cmd5.Parameters.AddWithValue("@SettledVCNo", Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[5].Value));
                this.cmd5.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                this.cmd5.ExecuteNonQuery();
                DataTable dataTable = new DataTable();
                SqlDataAdapter sqlDataAdapter = new SqlDataAdapter(this.cmd5);
                sqlDataAdapter.Fill(dataTable);
                this.DataGridView1.DataSource = dataTable;
                this.con5.Close();
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                ProjectData.ClearProjectError();
            }
        }

        private void FillByAllSettledToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.LedgerMainTBLTableAdapter.FillByAllSettled(this.DordaFenDBDataSet.LedgerMainTBL, this.LedLedgerNameToolStripTextBox3.Text, this.LedBranchToolStripTextBox3.Text, this.LedVoucherTypeToolStripTextBox1.Text, this.LedVoucherType2ToolStripTextBox1.Text, this.LedVoucherType3ToolStripTextBox1.Text, this.LedVoucherType4ToolStripTextBox1.Text, this.LedVoucherType5ToolStripTextBox1.Text, this.LedStatusToolStripTextBox1.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception ex = exception;
                int num = (int)MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void AllNonSettledToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                this.LedgerMainTBLTableAdapter.AllNonSettled(this.DordaFenDBDataSet.LedgerMainTBL, this.LedLedgerNameToolStripTextBox4.Text, this.LedBranchToolStripTextBox4.Text, this.LedVoucherTypeToolStripTextBox2.Text, this.LedVoucherType2ToolStripTextBox2.Text, this.LedVoucherType3ToolStripTextBox2.Text, this.LedVoucherType4ToolStripTextBox2.Text, this.LedVoucherType5ToolStripTextBox2.Text, this.LedStatusToolStripTextBox2.Text);
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                Exception ex = exception;
                int num = (int)MessageBox.Show(ex.Message);
                ProjectData.ClearProjectError();
            }
        }

        private void Button1_Click_1(object sender, EventArgs e)
        {
            ProjectData.ClearProjectError();
            try
            {
                if (Operators.CompareString(this.printpermission.Text, "Show Print Preview", false) == 0)
                {
                    My.MyProject.Forms.JournalPrintFrm.VcNameTxt.Text = this.VcNameTxt.Text;
                    My.MyProject.Forms.JournalPrintFrm.VcNoTxt.Text = this.VcNoTxt.Text;
                    My.MyProject.Forms.JournalPrintFrm.ShowDialog();
                    My.MyProject.Forms.MenueFrm.VouvhrTemp.Text = this.backvouchername.Text;
                    Close();
                }
                else
                {
                    My.MyProject.Forms.MenueFrm.VouvhrTemp.Text = this.backvouchername.Text;
                    Close();
                    SqlConnection.ClearAllPools();
                    My.MyProject.Forms.MenueFrm.Timer1.Enabled = true;
                }
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                ProjectData.ClearProjectError();
            }
        }

        private void partytype_Click(object sender, EventArgs e)
        {
        }

        private void Button3_Click(object sender, EventArgs e)
        {
        }

        private void printmodetxt_TextChanged(object sender, EventArgs e)
        {
        }

        private void LedgerMainTBLDataGridView_DoubleClick(object sender, EventArgs e)
        {
            ProjectData.ClearProjectError();
            try
            {
                if (Conversions.ToBoolean(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.OrObject(Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Sales", false), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Cash Memo", false)), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Service Register", false)), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "POS", false)), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Sales Return", false)), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Purchase", false)), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Purchase Return", false)), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Local Purchase", false))))
                {
                    if (Operators.ConditionalCompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[3].Value, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, false))
                    {
                        My.MyProject.Forms.MainTransaction2.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.MainTransaction2.Width = checked(My.MyProject.Forms.MdiMainFrm.Width - 75);
                        My.MyProject.Forms.MainTransaction2.Height = checked(My.MyProject.Forms.MdiMainFrm.Height - 125);
                        My.MyProject.Forms.MainTransaction2.StartPosition = FormStartPosition.CenterScreen;
                        My.MyProject.Forms.MainTransaction2.Show();
                        My.MyProject.Forms.MainTransaction2.TittleHead.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[1].Value);
                        My.MyProject.Forms.MainTransaction2.TempVcno.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[5].Value);
                    }
                    else
                    {
                        Interaction.MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly, null);
                    }
                }
                if (Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Journal", false), Operators.CompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[2].Value, "Opening", false))))
                {
                    if (Operators.ConditionalCompareObjectEqual(this.LedgerMainTBLDataGridView.CurrentRow.Cells[3].Value, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, false))
                    {
                        My.MyProject.Forms.Journalfrm3.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.Journalfrm3.Show();
                        My.MyProject.Forms.Journalfrm3.TittleHead.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[1].Value);
                        My.MyProject.Forms.Journalfrm3.TempVcno.Text = Conversions.ToString(this.LedgerMainTBLDataGridView.CurrentRow.Cells[5].Value);
                    }
                    else
                    {
                        Interaction.MsgBox("Cant Access Other Branches Vouchers", MsgBoxStyle.OkOnly, null);
                    }
                }
            }
            catch (Exception exception)
            {
                ProjectData.SetProjectError(exception);
                ProjectData.ClearProjectError();
            }
        }

        private void RadioButton1_CheckedChanged(object sender, EventArgs e)
        {
            this.LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            this.LedgerMainTBLTableAdapter.AllNonSettled(this.DordaFenDBDataSet.LedgerMainTBL, this.partynametxt.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Non Settled");
        }

        private void RadioButton2_CheckedChanged(object sender, EventArgs e)
        {
            this.LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            this.LedgerMainTBLTableAdapter.FillByAllSettled(this.DordaFenDBDataSet.LedgerMainTBL, this.partynametxt.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Settled");
        }

        private void RadioButton3_CheckedChanged(object sender, EventArgs e)
        {
            this.LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text;
            this.LedgerMainTBLTableAdapter.FillByAll(this.DordaFenDBDataSet.LedgerMainTBL, this.partynametxt.Text, My.MyProject.Forms.MdiMainFrm.branchlbl.Text, "Receipt", "Payment", "Journal", "Sales Return", "Purchase Return", "Receipt (Customers)", "Payment (Suppliers)");
        }

        private void TextBox1_TextChanged(object sender, EventArgs e)
        {
        }

        private void NarrationTXT_TextChanged(object sender, EventArgs e)
        {
        }
    }
}
