using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class NewProperty : System.Windows.Forms.Form
    {
        private void ItemNameDefLangTxt_GotFocus(object sender, System.EventArgs e)
        {
            if (Strings.StrComp(ItemNameDefLangTxt.Text, "", CompareMethod.Binary) == 0)

                ItemNameDefLangTxt.Text = ItemNameTxt.Text;

        }

        private void ItemCodeTxt_GotFocus(object sender, System.EventArgs e)
        {
            if (Strings.StrComp(ItemCodeTxt.Text, "", CompareMethod.Binary) == 0)

                if (Strings.StrComp(ItemCodeStatusTextBox.Text, "Enable", CompareMethod.Binary) == 0)
            {
                {
                    string ss = Conversions.ToString(Conversion.Val(ItemCodeStartingTextBox.Text) + 1);
                    ItemCodeTxt.Text = ItemCodePrefixTextBox.Text + ss;
                }

            }
            else
            {
                ItemCodeTxt.Text = ItemNameTxt.Text;
            }
        }

        private void ItemCodeTxt_LostFocus(object sender, System.EventArgs e)
        {
            if (Strings.StrComp(ItemCodeAvoidSpecialCharTextBox.Text, "Reject Special Characters", CompareMethod.Binary) == 0)
            {
                {
                    int j;
                    string s;
                    string sl = ItemCodeTxt.Text;
                    s = "!@#$%^&*()_+=~`*-[{]}|\\;:'<,>.?/";
                    int il = Strings.Len(sl);
                    var loopTo = il;
                    for (j = 1; j <= loopTo; j++)
                    {
                        if (Strings.InStr(s, Strings.Mid(sl, j, 1), CompareMethod.Binary) > 0)
                            StringType.MidStmtStr(ref sl, j, 1, " ");
                    }

                    ItemCodeTxt.Text = sl;
                    // Replacce blank spaces
                    ItemCodeTxt.Text = ItemCodeTxt.Text.Replace(" ", "");
                }
            }
        }

        private void BarCodeTxt_GotFocus(object sender, System.EventArgs e)
        {
            if (Strings.StrComp(BarCodeTxt.Text, "", CompareMethod.Binary) == 0)

                if (Strings.StrComp(BarcodeStatusTextBox.Text, "Enable", CompareMethod.Binary) == 0)
            {
                {
                    string sss = Conversions.ToString(Conversion.Val(BarcodeStaringTextBox.Text) + 1);
                    BarCodeTxt.Text = BarcodePrefixTextBox.Text + sss;
                }

            }
            else
            {
                BarCodeTxt.Text = ItemNameTxt.Text;
            }
        }

        private void MinRateTxt_TextChanged(object sender, System.EventArgs e)
        {
            string t;
            t = Conversions.ToString(Conversion.Val(MinRateTxt.Text) + Conversion.Val(MaxRateTxt.Text));
            if (Conversion.Val(t) > 0)
                MinMaxStatusCmb.Text = "Enabled";
            else
            {
                MinMaxStatusCmb.Text = "Disabled";
            }

        }

        private void MaxRateTxt_TextChanged(object sender, System.EventArgs e)
        {
            string t;
            t = Conversions.ToString(Conversion.Val(MinRateTxt.Text) + Conversion.Val(MaxRateTxt.Text));
            if (Conversion.Val(t) > 0)
                MinMaxStatusCmb.Text = "Enabled";
            else
            {
                MinMaxStatusCmb.Text = "Disabled";
            }

        }

        private void NewItemFrm_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Return)
            {
                SendKeys.Send("{TAB}");
                e.Handled = true;
            }

            if (e.KeyCode == Keys.F6)
                SaveBtn2_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (e.KeyCode == Keys.F5)
                saveandnew_Click(RuntimeHelpers.GetObjectValue(sender), e);

            if (e.KeyCode == Keys.Escape)
                Button4_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void Button4_Click(object sender, System.EventArgs e)
        {
            Close();
        }

        private void NewItemFrm_Activated(object sender, System.EventArgs e)
        {
            {
                RectangleShape2.Width = Width;
                RectangleShape2.Height = Height;
                RectangleShape2.Left = 0;
                RectangleShape2.Top = 0;
            }
        }

        private void Button8_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.NewUnit.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewUnit.Show();
        }

        private void Button9_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.NewCategoryFrm2.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewCategoryFrm2.Show();
        }

        private void Button10_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.NewManufactrurer.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewManufactrurer.Show();
        }

        private void Button30_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.NewRackFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewRackFrm.Show();
        }

        private void Button31_Click(object sender, System.EventArgs e)
        {
            My.MyProject.Forms.NewTaxClassFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewTaxClassFrm.Show();
        }

        private void PermissionTimer_Tick(object sender, System.EventArgs e)
        {
            if (Strings.StrComp(newpermission.Text, "Block", CompareMethod.Binary) == 0)
            {
                PermissionTimer.Enabled = false;
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly);
                Close();
            }

            if (PermissionTimer.Enabled)
                PermissionTimer.Enabled = false;
        }
    }
}
