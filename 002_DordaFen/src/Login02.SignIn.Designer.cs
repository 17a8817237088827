using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;

namespace DordaFen
{
    public partial class Login02 : global::System.Windows.Forms.Form
    {
        private void LoginBTN_Click(object sender, global::System.EventArgs e)
        {
            if (PaymentFileOnlineGridView.RowCount != 0)
            {
                DeletePaymentFilePrevious();
                CopyPaymentFileFromRegSrv();
            }
            string userStart;
            string userEnd;
            string userTextB;
            string passStart;
            string userTextA;
            string passTextB;
            string passEnd;
            string passTextA;
            if (Operators.CompareString(MasterLoginTxt.Text, "DontSavePass", false) != 0)
            {
                string rememberDir = My.MyProject.Application.Info.DirectoryPath;
                string rememberPath = rememberDir + "\\reme.dll";
                string rememberCheck = rememberPath; if (global::System.IO.File.Exists(rememberCheck) == true) { global::System.IO.File.Delete(rememberCheck); }
                var args = My.MyProject.Computer.FileSystem.OpenTextFileWriter(rememberPath, true);
                if (CheckBox1.Checked)
                    args.WriteLine("YES");
                else
                {
                    args.WriteLine("NO");
                }

                args.Close();
                string userDir = My.MyProject.Application.Info.DirectoryPath;
                string userPath = userDir + "\\reme2.dll";
                string userCheck = userPath; if (global::System.IO.File.Exists(userCheck) == true) { global::System.IO.File.Delete(userCheck); }
                var args2 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(userPath, true);
                args2.WriteLine(TextBox1.Text);
                args2.Close();
                string passDir = My.MyProject.Application.Info.DirectoryPath;
                string passPath = passDir + "\\reme3.dll";
                string passCheck = passPath; if (global::System.IO.File.Exists(passCheck) == true) { global::System.IO.File.Delete(passCheck); }
                var args3 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(passPath, true);
                args3.WriteLine(CheckBox1.Checked ? TextBox2.Text : "");
                args3.Close();
                string logDir = My.MyProject.Application.Info.DirectoryPath;
                string logPath = logDir + "\\Log.txt";
                string logLine = Conversions.ToString(TodayPIC.Value) + " - Key : " + SysErgRegKeyLabel1.Text + " - User : " + TextBox1.Text + " - Branch : " + BranchCombo.Text;
                var args4 = My.MyProject.Computer.FileSystem.OpenTextFileWriter(logPath, true);
                args4.WriteLine(logLine);
                args4.Close();
            }

            userTextA = TextBox1.Text;
            userStart = global::Microsoft.VisualBasic.Strings.Left(userTextA, 1);
            userTextB = TextBox1.Text;
            userEnd = global::Microsoft.VisualBasic.Strings.Right(userTextB, 1);
            passTextA = TextBox2.Text;
            passStart = global::Microsoft.VisualBasic.Strings.Left(passTextA, 1);
            passTextB = TextBox2.Text;
            passEnd = global::Microsoft.VisualBasic.Strings.Right(passTextB, 1);
            if (Operators.CompareString(userStart, " ", false) == 0 | Operators.CompareString(userEnd, " ", false) == 0 | Operators.CompareString(passStart, " ", false) == 0 | Operators.CompareString(passEnd, " ", false) == 0)
                global::Microsoft.VisualBasic.Interaction.MsgBox("Error : There is unwanted space.");
            else
            {
                if (Operators.CompareString(SystemCode.Text, SysErgSysIDTextBox.Text, false) != 0)
                {
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Please Wait While To Load Registeration Form");
                    RegBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                }
                else if (Operators.CompareString(TextBox1.Text, UserNameTextBox1.Text, false) == 0 & Operators.CompareString(TextBox2.Text, PasswordTextBox1.Text, false) == 0)
                {
                    if (Operators.CompareString(AllowedPCTextBox.Text, "Allow to login any computer", false) == 0)
                    {
                        Button1_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        My.MyProject.Forms.MdiMainFrm.Show();
                        My.MyProject.Forms.MdiMainFrm.DTConText.Text = DTConText.Text;
                        My.MyProject.Forms.MdiMainFrm.UserLBL.Text = TextBox1.Text;
                        My.MyProject.Forms.MdiMainFrm.PassLBL.Text = TextBox2.Text;
                        My.MyProject.Forms.MdiMainFrm.branchlbl.Text = BranchCombo.Text;
                        My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text = UserRollTextBox1.Text;
                        My.MyProject.Forms.MdiMainFrm.BackColorTxt.Text = BranchBackColorTextBox.Text;
                        My.MyProject.Forms.MdiMainFrm.TransactionsDate.Value = TransactionsDate.Value;
                        My.MyProject.Forms.MdiMainFrm.PackageLBL.Text = SoftTypeLBL.Text;
                        My.MyProject.Forms.MdiMainFrm.msglbl.Text = SysErgPersonnelMsgLabel1.Text;
                        My.MyProject.Forms.MdiMainFrm.distseclbl.Text = SysErgDistSecondsTextBox.Text;
                        My.MyProject.Forms.MdiMainFrm.PermissionLBL.Text = PermissionLBL.Text;
                        My.MyProject.Forms.MdiMainFrm.NorranixTxt.Text = Conversions.ToString(ERGDataGridView.CurrentRow.Cells[15].Value);
                        My.MyProject.Forms.MdiMainFrm.ClientIDLBL.Text = SysErgEmailLabel1.Text;
                        if (BranchCombo.Enabled == true)
                            My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled = true;
                        else
                        {
                            My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled = false;
                        }

                        My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text = "ERP";
                        Close();
                    }
                    else if (Operators.CompareString(PcnameTXT.Text, AllowedPCTextBox.Text, false) == 0)
                    {
                        Button1_Click(RuntimeHelpers.GetObjectValue(sender), e);
                        My.MyProject.Forms.MdiMainFrm.Show();
                        My.MyProject.Forms.MdiMainFrm.DTConText.Text = DTConText.Text;
                        My.MyProject.Forms.MdiMainFrm.UserLBL.Text = TextBox1.Text;
                        My.MyProject.Forms.MdiMainFrm.PassLBL.Text = TextBox2.Text;
                        My.MyProject.Forms.MdiMainFrm.branchlbl.Text = BranchCombo.Text;
                        My.MyProject.Forms.MdiMainFrm.UserRollLbl.Text = UserRollTextBox1.Text;
                        My.MyProject.Forms.MdiMainFrm.BackColorTxt.Text = BranchBackColorTextBox.Text;
                        My.MyProject.Forms.MdiMainFrm.TransactionsDate.Value = TransactionsDate.Value;
                        My.MyProject.Forms.MdiMainFrm.PackageLBL.Text = SoftTypeLBL.Text;
                        My.MyProject.Forms.MdiMainFrm.msglbl.Text = SysErgPersonnelMsgLabel1.Text;
                        My.MyProject.Forms.MdiMainFrm.distseclbl.Text = SysErgDistSecondsTextBox.Text;
                        My.MyProject.Forms.MdiMainFrm.PermissionLBL.Text = PermissionLBL.Text;
                        My.MyProject.Forms.MdiMainFrm.NorranixTxt.Text = Conversions.ToString(ERGDataGridView.CurrentRow.Cells[15].Value);
                        if (BranchCombo.Enabled == true)
                            My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled = true;
                        else
                        {
                            My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled = false;
                        }

                        My.MyProject.Forms.MdiMainFrm.InterFaceTxt.Text = "ERP";
                        Close();
                    }
                    else
                    {
                        global::Microsoft.VisualBasic.Interaction.MsgBox("User permission denied to loging this computer");
                    }
                }
                else
                {
                    global::Microsoft.VisualBasic.Interaction.MsgBox("Username Or Password Incorrect");
                }
            }
        }

        private void CloseBK_Click(object sender, global::System.EventArgs e)
        {
            Panel1.Visible = false;
        }

        private void ratedisplay_TextChanged(object sender, global::System.EventArgs e)
        {
            UserAcc2BindingSource.Filter = "UsrPin = '" + ratedisplay.Text.Replace("'", "''") + "'";
            if (Operators.CompareString(UserNameTextBox1.Text, "", false) != 0)
            {
                TextBox1.Text = UserNameTextBox1.Text;
                TextBox2.Text = PasswordTextBox1.Text;
            }
        }
    }
}
