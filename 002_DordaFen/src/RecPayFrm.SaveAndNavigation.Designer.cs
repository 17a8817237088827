using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

using DordaFen.My;
using DordaFen.My.Resources;

using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.PowerPacks;

using System.Data;
using System.Data.SqlClient;
using System.Threading;

namespace DordaFen
{
    public partial class RecPayFrm : System.Windows.Forms.Form
    {
        private void SaveBtn2_Click(object sender, EventArgs e)
        {

            if (My.MyProject.Forms.MdiMainFrm.PaymentFileTBLDataGridView.RowCount > 0)
            {
                if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PayMessageLBL.Text, "Warning", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PayMessageLBL.Text, "Block", false) == 0)
                {
                    My.MyProject.Forms.PaymentFillowupFrm.ShowDialog();
                }
            }

            // only free version validation //
            string strtest = null;
            SqlDataReader noutes;
            string vouchernotes = null;

            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.CompolsoryWIPTxt.Text, "Allow", false) == 0 & Operators.CompareString(ProjectRefLbl.Text, "", false) == 0)
            {
                My.MyProject.Forms.SelectWIP.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.SelectWIP.Show();
            }

            else if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PermissionLBL.Text, "Free", false) == 0)
            {
                cndcon.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                if ((cndcon.State == ConnectionState.Open))
                {
                    cndcon.Close();
                }
                cndcon.Open();
                if ((cndcon.State == ConnectionState.Open))
                    cndcon.Close();
                cndcon.Open();
                cndcmd = cndcon.CreateCommand();
                cndcmd.CommandType = CommandType.Text;
                cndcmd.CommandText = "Select COUNT(MSID) From TransactionSingleTBL WHERE MSDate between '" + VCDate.Value.ToString("MM/dd/yyyy") + "' And '" + VCDate.Value.ToString("MM/dd/yyyy") + "'";
                cndcmd.ExecuteNonQuery();
                noutes = cndcmd.ExecuteReader();
                if (noutes.Read())
                {
                    strtest = noutes[0].ToString();
                }
                cndcon.Close();

                cndcon.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                if ((cndcon.State == ConnectionState.Open))
                {
                    cndcon.Close();
                }
                cndcon.Open();
                if ((cndcon.State == ConnectionState.Open))
                    cndcon.Close();
                cndcon.Open();
                cndcmd = cndcon.CreateCommand();
                cndcmd.CommandType = CommandType.Text;
                cndcmd.CommandText = "Select COUNT(LedSinID) From LedgerVoucherTBL WHERE LedSinVoucherDate between '" + VCDate.Value.ToString("MM/dd/yyyy") + "' And '" + VCDate.Value.ToString("MM/dd/yyyy") + "'";
                cndcmd.ExecuteNonQuery();
                noutes = cndcmd.ExecuteReader();
                if (noutes.Read())
                {
                    vouchernotes = noutes[0].ToString();
                }
                cndcon.Close();

                var totalbilllimit = Conversions.ToString(Conversion.Val(strtest) + Conversion.Val(vouchernotes));
                if (Conversion.Val(totalbilllimit) > 20)
                {
                    Interaction.MsgBox("DordaFen Free Version : There is usage limit, 20 Vouchers Per Day. Already issues 20 vouchers on : " + VCDate.Text, MsgBoxStyle.OkOnly, null);
                }
                else
                {

                    if ((Conversion.Val(TaxTotal.Text) != 0d) & Operators.CompareString(PartyMain.Text, "", false) == 0)
                    {
                        Interaction.MsgBox("There is TAX, Please select party", MsgBoxStyle.OkOnly, null);
                        Panel4.Visible = true;
                        if (Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, "Payment", false))
                        {
                            TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'Payment'";
                            ComboBox1.Text = "Standard Rated Domestic";
                        }
                    }

                    else
                    {
                        UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'and PVoucher ='" + TittleHead.Text + "'";
                        if (Conversions.ToBoolean(Operators.AndObject(Operators.CompareObjectEqual(DataGridView3.CurrentRow.Cells[3].Value, "Block", false), !Alter.Checked)))
                        {
                            Interaction.MsgBox("User Permission Blocked For New Creation", MsgBoxStyle.OkOnly, null);

                        }
                        else
                        {
                            GroupBox2.Visible = true;
                            if (My.MyProject.Forms.ProjectDashboard.Visible)
                                ProjectRefLbl.Text = My.MyProject.Forms.ProjectDashboard.ProjVcNoTextBox.Text;
                            if (My.MyProject.Forms.WIP_Dashboard.Visible)
                                ProjectRefLbl.Text = My.MyProject.Forms.WIP_Dashboard.WIPLabel.Text;
                        }
                    }

                    if (Conversion.Val(My.MyProject.Forms.MdiMainFrm.distseclbl.Text) > 0d)
                    {
                        My.MyProject.Forms.AdminMsgFrm.msglbl.Text = My.MyProject.Forms.MdiMainFrm.msglbl.Text;
                        My.MyProject.Forms.AdminMsgFrm.WaitSec.Text = My.MyProject.Forms.MdiMainFrm.distseclbl.Text;
                        My.MyProject.Forms.AdminMsgFrm.ShowDialog();
                    }

                }

            }
            // only free version validation end //
            else
            {
                if ((Conversion.Val(TaxTotal.Text) != 0d) & Operators.CompareString(PartyMain.Text, "", false) == 0)
                {
                    Interaction.MsgBox("There is TAX, Please select party", MsgBoxStyle.OkOnly, null);
                    Panel4.Visible = true;
                    if (Operators.ConditionalCompareObjectEqual(VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value, "Payment", false))
                    {
                        TaxCategoryHeadBindingSource.Filter = "TAXCatShortNo = 'Payment'";
                        ComboBox1.Text = "Standard Rated Domestic";
                    }
                }
                else
                {
                    UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'and PVoucher ='" + TittleHead.Text + "'";
                    if (Conversions.ToBoolean(Operators.AndObject(Operators.CompareObjectEqual(DataGridView3.CurrentRow.Cells[3].Value, "Block", false), !Alter.Checked)))
                    {
                        Interaction.MsgBox("User Permission Blocked For New Creation", MsgBoxStyle.OkOnly, null);
                    }
                    else
                    {
                        GroupBox2.Visible = true;
                        if (My.MyProject.Forms.ProjectDashboard.Visible)
                            ProjectRefLbl.Text = My.MyProject.Forms.ProjectDashboard.ProjVcNoTextBox.Text;
                        if (My.MyProject.Forms.WIP_Dashboard.Visible)
                            ProjectRefLbl.Text = My.MyProject.Forms.WIP_Dashboard.WIPLabel.Text;
                    }
                }

                if (Conversion.Val(My.MyProject.Forms.MdiMainFrm.distseclbl.Text) > 0d)
                {
                    My.MyProject.Forms.AdminMsgFrm.msglbl.Text = My.MyProject.Forms.MdiMainFrm.msglbl.Text;
                    My.MyProject.Forms.AdminMsgFrm.WaitSec.Text = My.MyProject.Forms.MdiMainFrm.distseclbl.Text;
                    My.MyProject.Forms.AdminMsgFrm.ShowDialog();
                }
            }
        }

        private void RecPayFrm_Activated(object sender, EventArgs e)
        {
            RectangleShape2.Width = Width;
            RectangleShape2.Height = Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;

            var DecimalPSet = My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text;
            LedgerVoucherTBLDataGridView.Columns[13].DefaultCellStyle.Format = DecimalPSet;
            LedgerVoucherTBLDataGridView.Columns[14].DefaultCellStyle.Format = DecimalPSet;
            LedgerVoucherTBLDataGridView.Columns[15].DefaultCellStyle.Format = DecimalPSet;
            LedgerVoucherTBLDataGridView.Columns[16].DefaultCellStyle.Format = DecimalPSet;
            DataGridView2.Columns[5].DefaultCellStyle.Format = DecimalPSet;


        }

        private void Button4_Click(object sender, EventArgs e)
        {

            switch (Interaction.MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel, "Message"))
            {
                case Microsoft.VisualBasic.MsgBoxResult.Yes:

                    if (Conversions.ToDouble(ClickCount.Text) != 0d)
                    {
                        Interaction.MsgBox("You Can't Close Without Saving. BillWise Settled Voucher Must need To Save. Please Click OK To Save This Voucher", MsgBoxStyle.OkOnly, null);
                        GroupBox2.Visible = true;
                        SaveBtnn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                    }
                    else
                    {
                        My.MyProject.Forms.MenueFrm.VouvhrTemp.Text = TittleHead.Text;
                        Close();
                        System.Data.SqlClient.SqlConnection.ClearAllPools();
                    }

                    break;
                case Microsoft.VisualBasic.MsgBoxResult.Cancel:
                    break;
                case Microsoft.VisualBasic.MsgBoxResult.No:
                    break;
            }
        }

        private void MenuBtn_Click(object sender, EventArgs e)
        {
            if (FormStrip.Visible)
            {
                FormStrip.Visible = false;
            }

            else
            {
                FormStrip.Visible = true;
            }
        }

        private void NewHeadBtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.MdiMainFrm.VCTemp.Text = "Ledgers";
            My.MyProject.Forms.ChartOfAccounts.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.ChartOfAccounts.Show();
            FormStrip.Visible = false;
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.JournalOptionsFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.JournalOptionsFrm.Show();
            FormStrip.Visible = false;
        }

        private void RefreshBtn_Click(object sender, EventArgs e)
        {
            Close();
            System.Data.SqlClient.SqlConnection.ClearAllPools();
            My.MyProject.Forms.MenueFrm.Timer1.Enabled = true;
        }

        private void Button9_Click(object sender, EventArgs e)
        {



            if (Alter.Checked == true)
            {

                con15.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((con15.State == ConnectionState.Open))
                {
                    con15.Close();
                }
                con15.Open();
                cmd15 = con15.CreateCommand();
                cmd15.CommandType = CommandType.Text;
                cmd15.CommandText = "Update VoucherSettingTBL SET LastVcNoB = @LastVcNoB where VoucherName = @VoucherName and VoucherBranch = @VoucherBranch";
                cmd15.Parameters.AddWithValue("@LastVcNoB", VcNoTxt.Text);
                cmd15.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                cmd15.Parameters.AddWithValue("@VoucherBranch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                cmd15.ExecuteNonQuery();
                con15.Close();
            }
            My.MyProject.Forms.JournalPrintFrm.VcNameTxt.Text = TittleHead.Text;
            My.MyProject.Forms.JournalPrintFrm.VcNoTxt.Text = VcNoTxt.Text;
            TempVcno.Text = "";
            My.MyProject.Forms.JournalPrintFrm.ShowDialog();
            Close();
        }

        private void DeleteInv_Click(object sender, EventArgs e)
        {

            if (Operators.CompareString(LedStatementLockStatusTextBox.Text, "Locked", false) == 0 & PostingDate.Value.CompareTo(LedStatementLockDateDateTimePicker.Value) <= 0)
            {
                Interaction.MsgBox("Cant delete this voucher, Statement locked on this account.", MsgBoxStyle.OkOnly, null);
            }
            else
            {
                if (LedgerVoucherTBLDataGridView.RowCount == Conversions.ToDouble("0") | Alter.Checked == false)
                {
                    Interaction.MsgBox("Cant Delete Empty Voucher.", MsgBoxStyle.OkOnly, null);
                }
                else
                {
                    if (Conversion.Val(Label3.Text) != 0d)
                    {
                        Interaction.MsgBox("Please Remove All Settlement From This Voucher Before Delete.", MsgBoxStyle.OkOnly, null);
                    }
                    else
                    {
                        switch (Interaction.MsgBox("Do You Want To Delete This Voucher ?", MsgBoxStyle.YesNoCancel, "Message"))
                        {
                            case Microsoft.VisualBasic.MsgBoxResult.Yes:

                                /// Activity Monitor /// start

                                SqlConnection conn = new SqlConnection(My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True");


                                My.MyProject.Forms.MdiMainFrm.MainDate.Value = DateTime.Now;
                                My.MyProject.Forms.MdiMainFrm.MainTime.Value = DateTime.Now;

                                var SQLQery = "insert into ActivityMonitor2\r\n" +
                                     "(AMDate,\r\nAMDateTime,\r\nAMPCName,\r\nAMUser,\r\nAMAction,\r\nAMBranch,\r\nAMVCType,\r\nAMVCName,\r\nAMVCNo,\r\nAMNotes)\r\n" +
                                     "\r\n\r\n\r\nvalues(\r\n\r\n\r\n\r\n@AAMDate,\r\n@AAMDateTime,\r\n@AAMPCName,\r\n@AAMUser,\r\n@AAMAction,\r\n@AAMBranch,\r\n@AAMVCType,\r\n@AAMVCName,\r\n@AAMVCNo,\r\n@AAMNotes)";

                                SqlCommand cmd = new SqlCommand(SQLQery, conn);

                                cmd.Parameters.Add("@AAMDate", SqlDbType.Date).Value = VCDate.Value;
                                cmd.Parameters.Add("@AAMDateTime", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.MainDate.Text + " - " + My.MyProject.Forms.MdiMainFrm.MainTime.Text;
                                cmd.Parameters.Add("@AAMPCName", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.PCNameTxt.Text;
                                cmd.Parameters.Add("@AAMUser", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.UserLBL.Text;
                                cmd.Parameters.Add("@AAMAction", SqlDbType.VarChar).Value = "Delete";
                                cmd.Parameters.Add("@AAMBranch", SqlDbType.VarChar).Value = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
                                cmd.Parameters.Add("@AAMVCType", SqlDbType.VarChar).Value = VoucherSettingTBLDataGridView.CurrentRow.Cells[1].Value;
                                cmd.Parameters.Add("@AAMVCName", SqlDbType.VarChar).Value = TittleHead.Text;
                                cmd.Parameters.Add("@AAMVCNo", SqlDbType.VarChar).Value = VcNoTxt.Text;
                                cmd.Parameters.Add("@AAMNotes", SqlDbType.VarChar).Value = " Gross Amt : " + GrossTot.Text + ", Trax Total : " + TaxTotal.Text + ", Net Amount : " + BillAmountNet.Text;


                                if ((conn.State == System.Data.ConnectionState.Open))
                                {
                                    conn.Close();
                                }
                                conn.Open();
                                int Result = cmd.ExecuteNonQuery();
                                if (Result == 1)
                                {

                                }
                                else
                                {
                                    Interaction.MsgBox("Error", MsgBoxStyle.OkOnly, null);
                                }
                                conn.Close();
                                /// Activity Monitor /// end



                                con2.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                                if ((con2.State == ConnectionState.Open))
                                {
                                    con2.Close();
                                }
                                con2.Open();
                                cmd2 = con2.CreateCommand();
                                cmd2.CommandType = CommandType.Text;
                                cmd2.CommandText = "delete FROM LedgerVoucherTBL where LedSinVoucherNo = @VoucherNo and LedSinBranch = @Branch and LedSinVoucherName = @VoucherName";
                                cmd2.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text);
                                cmd2.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                                cmd2.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                                cmd2.ExecuteNonQuery();
                                con2.Close();

                                con3.ConnectionString = My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                                if ((con3.State == ConnectionState.Open))
                                {
                                    con3.Close();
                                }
                                con3.Open();
                                cmd3 = con3.CreateCommand();
                                cmd3.CommandType = CommandType.Text;
                                cmd3.CommandText = "delete FROM LedgerMainTBL where LedVoucherNumber = @VoucherNo and LedBranch = @Branch and LedVoucherName = @VoucherName";
                                cmd3.Parameters.AddWithValue("@VoucherNo", VcNoTxt.Text);
                                cmd3.Parameters.AddWithValue("@Branch", My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                                cmd3.Parameters.AddWithValue("@VoucherName", TittleHead.Text);
                                cmd3.ExecuteNonQuery();
                                con3.Close();

                                Close();
                                System.Data.SqlClient.SqlConnection.ClearAllPools();

                                break;
                            case Microsoft.VisualBasic.MsgBoxResult.Cancel:
                                break;
                            case Microsoft.VisualBasic.MsgBoxResult.No:
                                break;
                        }
                    }
                }
            }


        }

        private void RemoveSelectedBtn_Click(object sender, EventArgs e)
        {

            if (LedgerVoucherTBLDataGridView.RowCount == Conversions.ToDouble("0"))
            {
                Interaction.MsgBox("Cant Rermove without entries.", MsgBoxStyle.OkOnly, null);
            }
            else
            {
                LedgerVoucherTBLBindingSource.RemoveCurrent();
                int k = 0;
                string LTotAmt;
                string Amt_format;
                string GTotAmt;
                string Amt_format2;
                string TAmt;
                string Amt_format3;


                var loopTo = checked(LedgerVoucherTBLDataGridView.RowCount - 1);
                k = 0;
                while (k <= loopTo)
                {
                    LedgerVoucherTBLDataGridView.Rows[k].Cells[7].Value = checked(k + 1);
                    k = checked(k + 1);
                }
                LTotAmt = Conversions.ToString(0);
                var loopTo1 = checked(LedgerVoucherTBLDataGridView.RowCount - 1);
                for (k = 0; k <= loopTo1; k++)
                    LTotAmt = Conversions.ToString(Operators.AddObject(LTotAmt, LedgerVoucherTBLDataGridView.Rows[k].Cells[16].Value));
                BillAmountNet.Text = LTotAmt;
                Amt_format = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                BillAmountNet.Text = string.Format(Amt_format, Conversions.ToDouble(BillAmountNet.Text));
                BillAmountNet.Text = BillAmountNet.Text.Replace(",", string.Empty);
                GTotAmt = Conversions.ToString(0);
                var loopTo2 = checked(LedgerVoucherTBLDataGridView.RowCount - 1);
                for (k = 0; k <= loopTo2; k++)
                    GTotAmt = Conversions.ToString(Operators.AddObject(GTotAmt, LedgerVoucherTBLDataGridView.Rows[k].Cells[15].Value));
                TaxTotal.Text = GTotAmt;
                Amt_format2 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                TaxTotal.Text = string.Format(Amt_format2, Conversions.ToDouble(TaxTotal.Text));
                TaxTotal.Text = TaxTotal.Text.Replace(",", string.Empty);
                TAmt = Conversions.ToString(0);
                int loopTo3 = checked(LedgerVoucherTBLDataGridView.RowCount - 1);
                for (k = 0; k <= loopTo3; k++)
                    TAmt = Conversions.ToString(Operators.AddObject(TAmt, LedgerVoucherTBLDataGridView.Rows[k].Cells[13].Value));
                GrossTot.Text = TAmt;
                Amt_format3 = "{0:" + My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
                GrossTot.Text = string.Format(Amt_format3, Conversions.ToDouble(GrossTot.Text));
                GrossTot.Text = GrossTot.Text.Replace(",", string.Empty);
            }
            FormStrip.Visible = false;

        }

        private void AttachDocBtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.AttachDocFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.AttachDocFrm.HeadTxt.Text = "Transactions";
            My.MyProject.Forms.AttachDocFrm.DocNameTxt.Text = TittleHead.Text;
            My.MyProject.Forms.AttachDocFrm.DocNoTxt.Text = VcNoTxt.Text;
            My.MyProject.Forms.AttachDocFrm.Show();
            FormStrip.Visible = false;
        }

        private void BllSettleBtn_Click(object sender, EventArgs e)
        {
            if (Alter.Checked == true)
            {
                if (LedgerVoucherTBLDataGridView.RowCount == Conversions.ToDouble("1"))
                {
                    if (Conversions.ToBoolean(Operators.OrObject(Operators.CompareObjectEqual(LedgerVoucherTBLDataGridView.CurrentRow.Cells[10].Value, "Customer", false), Operators.CompareObjectEqual(LedgerVoucherTBLDataGridView.CurrentRow.Cells[19].Value, "Supplier", false))))
                    {
                        My.MyProject.Forms.BillWiseSettle02.VcNameTxt.Text = TittleHead.Text;
                        My.MyProject.Forms.BillWiseSettle02.VcNoTxt.Text = VcNoTxt.Text;
                        My.MyProject.Forms.BillWiseSettle02.crledtext.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[8].Value);
                        My.MyProject.Forms.BillWiseSettle02.drledtxt.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[9].Value);
                        My.MyProject.Forms.BillWiseSettle02.backvouchername.Text = TittleHead.Text;
                        My.MyProject.Forms.BillWiseSettle02.backvoucherno.Text = VcNoTxt.Text;
                        My.MyProject.Forms.BillWiseSettle02.printpermission.Text = PrintModeTextBox.Text;
                        My.MyProject.Forms.BillWiseSettle02.backvoucheramt.Text = BillAmountNet.Text;
                        My.MyProject.Forms.BillWiseSettle02.NarrationTXT.Text = Conversions.ToString(LedgerVoucherTBLDataGridView.CurrentRow.Cells[12].Value);
                        My.MyProject.Forms.BillWiseSettle02.MdiParent = My.MyProject.Forms.MdiMainFrm;
                        My.MyProject.Forms.BillWiseSettle02.Show();
                        Close();
                    }
                }
                else
                {
                    Interaction.MsgBox("Billwise settlement accept single line entry only.", MsgBoxStyle.OkOnly, null);
                }
            }
            else
            {

                Interaction.MsgBox("Please save the voucher", MsgBoxStyle.OkOnly, null);
            }
            FormStrip.Visible = false;
        }

        private void MoveBackBtn_Click(object sender, EventArgs e)
        {
            VcNoTxt.Text = Conversions.ToString(Conversion.Val(VcNoTxt.Text) - 1d);
            Alter.Checked = false;
            loadclktimer.Enabled = true;
        }

        private void MoveForwordBtn_Click(object sender, EventArgs e)
        {
            VcNoTxt.Text = Conversions.ToString(Conversion.Val(VcNoTxt.Text) + 1d);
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
    }
}
