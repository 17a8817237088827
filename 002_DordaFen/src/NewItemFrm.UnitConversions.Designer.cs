using System;
using System.Data;
using System.Data.SqlClient;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class NewItemFrm : System.Windows.Forms.Form
    {
        private void NewSectionBtn_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "DordaFen ERP", false) == 0 | Operators.CompareString(My.MyProject.Forms.MdiMainFrm.Uinterface.Text, "", false) == 0)
            {
                My.MyProject.Forms.NewSection.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.NewSection.Show();
            }
            else
                My.MyProject.Forms.NewSection.ShowDialog();
        }

        private void SrvReminderTxt_TextChanged(object sender, EventArgs e)
        {
            if (!(Conversion.Val(SrvReminderTxt.Text) == 0d))
            {
                if (Operators.CompareString(DueTittleCmb.Text, "", false) == 0)
                    ReminderChk.Checked = false;
                if (Operators.CompareString(DueTittleCmb.Text, "Next Service", false) == 0)
                    ReminderChk.Checked = true;
                if (Operators.CompareString(DueTittleCmb.Text, "Warranty Till", false) == 0)
                    ReminderChk.Checked = false;
                if (Operators.CompareString(DueTittleCmb.Text, "AMC Expiry", false) == 0)
                    ReminderChk.Checked = true;
                if (Operators.CompareString(DueTittleCmb.Text, "Insurance Expiry", false) == 0)
                    ReminderChk.Checked = true;
            }
        }

        private void ItemNameTxt_KeyDown(object sender, KeyEventArgs e)
        {

        }

        private void ItemNameTxt_KeyUp(object sender, KeyEventArgs e)
        {

        }

        private void ItemNameTxt_LostFocus(object sender, EventArgs e)
        {
            ItemNameTxt.Text = ItemNameTxt.Text.Trim();
        }
        private void UnitCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(UnitCmb.Text, "Unit Conversion", false) == 0)
                ConversionPnl.Visible = true;
            else
                ConversionPnl.Visible = false;
        }
        private void MoreConverChk_CheckedChanged(object sender, EventArgs e)
        {
            if (MoreConverChk.Checked)
                MoreConvPnl.Visible = true;
            else
            {
                MoreConvPnl.Visible = false;
            }
        }
        private void BarcodeBigger_LostFocus(object sender, EventArgs e)
        {
            string bNum = null;
            SqlDataReader BarcReader;
            string iNum = null;

            if (Operators.CompareString(BarcodeBigger.Text, "", false) != 0)
            {
                con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con2.State == ConnectionState.Open)
                    con2.Close();
                con2.Open();
                cmd2 = con2.CreateCommand();
                cmd2.CommandType = CommandType.Text;
                cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode";
                cmd2.Parameters.AddWithValue("@Barcode", BarcodeBigger.Text);
                cmd2.ExecuteNonQuery();
                BarcReader = cmd2.ExecuteReader();

                if (BarcReader.Read())
                    bNum = BarcReader[0].ToString();

                con2.Close();

                if (Operators.CompareString(BarcodeBigger.Text, bNum, false) == 0)
                {
                    Interaction.MsgBox("Barcode already exist in Unit Conversion", MsgBoxStyle.OkOnly, null);
                    BarcodeBigger.Text = "";
                }
                else
                {
                    con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (con3.State == ConnectionState.Open)
                        con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode";
                    cmd3.Parameters.AddWithValue("@Barcode", BarcodeBigger.Text);
                    cmd3.ExecuteNonQuery();

                    SqlDataReader BarcReader2 = cmd3.ExecuteReader();

                    if (BarcReader2.Read())
                        iNum = BarcReader2[0].ToString();

                    con3.Close();

                    if (Operators.CompareString(BarcodeBigger.Text, iNum, false) == 0)
                    {
                        Interaction.MsgBox("Barcode already exist in Items", MsgBoxStyle.OkOnly, null);
                        BarcodeBigger.Text = "";
                    }
                }

                if (Operators.CompareString(BarCodeTxt.Text, BarcodeBigger.Text, false) == 0)
                {
                    Interaction.MsgBox("Item barcode and conversion barcode are same", MsgBoxStyle.OkOnly, null);
                    BarcodeBigger.Text = "";
                }
            }
        }
        private void Barcode2nd_LostFocus(object sender, EventArgs e)
        {
            string bNum = null;
            SqlDataReader BarcReader;
            string iNum = null;

            if (Operators.CompareString(Barcode2nd.Text, "", false) != 0)
            {
                con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con2.State == ConnectionState.Open)
                    con2.Close();
                con2.Open();
                cmd2 = con2.CreateCommand();
                cmd2.CommandType = CommandType.Text;
                cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode";
                cmd2.Parameters.AddWithValue("@Barcode", Barcode2nd.Text);
                cmd2.ExecuteNonQuery();
                BarcReader = cmd2.ExecuteReader();

                if (BarcReader.Read())
                    bNum = BarcReader[0].ToString();

                con2.Close();

                if (Operators.CompareString(Barcode2nd.Text, bNum, false) == 0)
                {
                    Interaction.MsgBox("Barcode already exist in Unit Conversion", MsgBoxStyle.OkOnly, null);
                    Barcode2nd.Text = "";
                }
                else
                {
                    con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (con3.State == ConnectionState.Open)
                        con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode";
                    cmd3.Parameters.AddWithValue("@Barcode", Barcode2nd.Text);
                    cmd3.ExecuteNonQuery();

                    SqlDataReader BarcReader2 = cmd3.ExecuteReader();

                    if (BarcReader2.Read())
                        iNum = BarcReader2[0].ToString();

                    con3.Close();

                    if (Operators.CompareString(Barcode2nd.Text, iNum, false) == 0)
                    {
                        Interaction.MsgBox("Barcode already exist in Items", MsgBoxStyle.OkOnly, null);
                        Barcode2nd.Text = "";
                    }
                }

                if (Operators.CompareString(BarCodeTxt.Text, Barcode2nd.Text, false) == 0)
                {
                    Interaction.MsgBox("Item barcode and conversion barcode are same", MsgBoxStyle.OkOnly, null);
                    Barcode2nd.Text = "";
                }
            }
        }
        private void Barcode3rd_LostFocus(object sender, EventArgs e)
        {
            string bNum = null;
            SqlDataReader BarcReader;
            string iNum = null;

            if (Operators.CompareString(Barcode3rd.Text, "", false) != 0)
            {
                con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con2.State == ConnectionState.Open)
                    con2.Close();
                con2.Open();
                cmd2 = con2.CreateCommand();
                cmd2.CommandType = CommandType.Text;
                cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode";
                cmd2.Parameters.AddWithValue("@Barcode", Barcode3rd.Text);
                cmd2.ExecuteNonQuery();
                BarcReader = cmd2.ExecuteReader();

                if (BarcReader.Read())
                    bNum = BarcReader[0].ToString();

                con2.Close();

                if (Operators.CompareString(Barcode3rd.Text, bNum, false) == 0)
                {
                    Interaction.MsgBox("Barcode already exist in Unit Conversion", MsgBoxStyle.OkOnly, null);
                    Barcode3rd.Text = "";
                }
                else
                {
                    con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (con3.State == ConnectionState.Open)
                        con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode";
                    cmd3.Parameters.AddWithValue("@Barcode", Barcode3rd.Text);
                    cmd3.ExecuteNonQuery();

                    SqlDataReader BarcReader2 = cmd3.ExecuteReader();

                    if (BarcReader2.Read())
                        iNum = BarcReader2[0].ToString();

                    con3.Close();

                    if (Operators.CompareString(Barcode3rd.Text, iNum, false) == 0)
                    {
                        Interaction.MsgBox("Barcode already exist in Items", MsgBoxStyle.OkOnly, null);
                        Barcode3rd.Text = "";
                    }
                }

                if (Operators.CompareString(BarCodeTxt.Text, Barcode3rd.Text, false) == 0)
                {
                    Interaction.MsgBox("Item barcode and conversion barcode are same", MsgBoxStyle.OkOnly, null);
                    Barcode3rd.Text = "";
                }
            }
        }
        private void Barcode4th_LostFocus(object sender, EventArgs e)
        {
            string bNum = null;
            SqlDataReader BarcReader;
            string iNum = null;

            if (Operators.CompareString(Barcode4th.Text, "", false) != 0)
            {
                con2.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                if (con2.State == ConnectionState.Open)
                    con2.Close();
                con2.Open();
                cmd2 = con2.CreateCommand();
                cmd2.CommandType = CommandType.Text;
                cmd2.CommandText = "Select ConvBarcode FROM UnitConvertionHead WHERE ConvBarcode = @Barcode";
                cmd2.Parameters.AddWithValue("@Barcode", Barcode4th.Text);
                cmd2.ExecuteNonQuery();
                BarcReader = cmd2.ExecuteReader();

                if (BarcReader.Read())
                    bNum = BarcReader[0].ToString();

                con2.Close();

                if (Operators.CompareString(Barcode4th.Text, bNum, false) == 0)
                {
                    Interaction.MsgBox("Barcode already exist in Unit Conversion", MsgBoxStyle.OkOnly, null);
                    Barcode4th.Text = "";
                }
                else
                {
                    con3.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                    if (con3.State == ConnectionState.Open)
                        con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "Select ItemBarcode FROM ItemHeadTbl WHERE ItemBarcode = @Barcode";
                    cmd3.Parameters.AddWithValue("@Barcode", Barcode4th.Text);
                    cmd3.ExecuteNonQuery();

                    SqlDataReader BarcReader2 = cmd3.ExecuteReader();

                    if (BarcReader2.Read())
                        iNum = BarcReader2[0].ToString();

                    con3.Close();

                    if (Operators.CompareString(Barcode4th.Text, iNum, false) == 0)
                    {
                        Interaction.MsgBox("Barcode already exist in Items", MsgBoxStyle.OkOnly, null);
                        Barcode4th.Text = "";
                    }
                }

                if (Operators.CompareString(BarCodeTxt.Text, Barcode4th.Text, false) == 0)
                {
                    Interaction.MsgBox("Item barcode and conversion barcode are same", MsgBoxStyle.OkOnly, null);
                    Barcode4th.Text = "";
                }
            }
        }
        private void UnitNameBigger_TextChanged(object sender, EventArgs e)
        {
            ItemNameBigger.Text = ItemNameTxt.Text + " " + UnitNameBigger.Text;

            if (Operators.CompareString(BarcodeBigger.Text, "", false) == 0)
            {
                BarcodeBigger.Text = BarCodeTxt.Text + "1";
                int i;
                string str0;
                string str1;
                str0 = BarcodeBigger.Text;
                str1 = @"!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/";
                int loopTo1 = Strings.Len(str0);
                for (i = 1; i <= loopTo1; i++)
                {
                    if (Strings.InStr(str1, Strings.Mid(str0, i, 1), CompareMethod.Binary) != 0)
                        StringType.MidStmtStr(ref str0, i, 1, " ");
                }

                BarcodeBigger.Text = str0;
                BarcodeBigger.Text = BarcodeBigger.Text.Replace(" ", "");
            }

            if (Operators.CompareString(CostBigger.Text, "", false) == 0)
                CostBigger.Text = "0";
            if (Operators.CompareString(RetailAmtBigger.Text, "", false) == 0)
                RetailAmtBigger.Text = "0";
            if (Operators.CompareString(WholeSaleBigger.Text, "", false) == 0)
                WholeSaleBigger.Text = "0";
            if (Operators.CompareString(MRPPriceBigger.Text, "", false) == 0)
                MRPPriceBigger.Text = "0";
        }

        private void UnitName2nd_TextChanged(object sender, EventArgs e)
        {
            ItemName2nd.Text = ItemNameTxt.Text + " " + UnitName2nd.Text;

            if (Operators.CompareString(Barcode2nd.Text, "", false) == 0)
            {
                Barcode2nd.Text = BarCodeTxt.Text + "2";
                int i;
                string str0;
                string str1;
                str0 = Barcode2nd.Text;
                str1 = @"!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/";
                int loopTo1 = Strings.Len(str0);
                for (i = 1; i <= loopTo1; i++)
                {
                    if (Strings.InStr(str1, Strings.Mid(str0, i, 1), CompareMethod.Binary) != 0)
                        StringType.MidStmtStr(ref str0, i, 1, " ");
                }

                Barcode2nd.Text = str0;
                Barcode2nd.Text = Barcode2nd.Text.Replace(" ", "");
            }

            if (Operators.CompareString(Cost2nd.Text, "", false) == 0)
                Cost2nd.Text = "0";
            if (Operators.CompareString(RetailAmt2nd.Text, "", false) == 0)
                RetailAmt2nd.Text = "0";
            if (Operators.CompareString(WholeSale2nd.Text, "", false) == 0)
                WholeSale2nd.Text = "0";
            if (Operators.CompareString(MRPPrice2nd.Text, "", false) == 0)
                MRPPrice2nd.Text = "0";
        }

        private void UnitName3rd_TextChanged(object sender, EventArgs e)
        {
            ItemName3rd.Text = ItemNameTxt.Text + " " + UnitName3rd.Text;

            if (Operators.CompareString(Barcode3rd.Text, "", false) == 0)
            {
                Barcode3rd.Text = BarCodeTxt.Text + "3";
                int i;
                string str0;
                string str1;
                str0 = Barcode3rd.Text;
                str1 = @"!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/";
                int loopTo1 = Strings.Len(str0);
                for (i = 1; i <= loopTo1; i++)
                {
                    if (Strings.InStr(str1, Strings.Mid(str0, i, 1), CompareMethod.Binary) != 0)
                        StringType.MidStmtStr(ref str0, i, 1, " ");
                }

                Barcode3rd.Text = str0;
                Barcode3rd.Text = Barcode3rd.Text.Replace(" ", "");
            }

            if (Operators.CompareString(Cost3rd.Text, "", false) == 0)
                Cost3rd.Text = "0";
            if (Operators.CompareString(RetailAmt3rd.Text, "", false) == 0)
                RetailAmt3rd.Text = "0";
            if (Operators.CompareString(WholeSale3rd.Text, "", false) == 0)
                WholeSale3rd.Text = "0";
            if (Operators.CompareString(MRPPrice3rd.Text, "", false) == 0)
                MRPPrice3rd.Text = "0";
        }

        private void UnitName4th_TextChanged(object sender, EventArgs e)
        {
            ItemName4th.Text = ItemNameTxt.Text + " " + UnitName4th.Text;

            if (Operators.CompareString(Barcode4th.Text, "", false) == 0)
            {
                Barcode4th.Text = BarCodeTxt.Text + "4";
                int i;
                string str0;
                string str1;
                str0 = Barcode4th.Text;
                str1 = @"!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/";
                int loopTo1 = Strings.Len(str0);
                for (i = 1; i <= loopTo1; i++)
                {
                    if (Strings.InStr(str1, Strings.Mid(str0, i, 1), CompareMethod.Binary) != 0)
                        StringType.MidStmtStr(ref str0, i, 1, " ");
                }

                Barcode4th.Text = str0;
                Barcode4th.Text = Barcode4th.Text.Replace(" ", "");
            }

            if (Operators.CompareString(Cost4th.Text, "", false) == 0)
                Cost4th.Text = "0";
            if (Operators.CompareString(RetailAmt4th.Text, "", false) == 0)
                RetailAmt4th.Text = "0";
            if (Operators.CompareString(WholeSale4th.Text, "", false) == 0)
                WholeSale4th.Text = "0";
            if (Operators.CompareString(MRPPrice4th.Text, "", false) == 0)
                MRPPrice4th.Text = "0";
        }

        private void UnitName2nd_GotFocus(object sender, EventArgs e)
        {
            UnitName2nd.Text = ConvUnitBigger.Text;
            Qty2nd.Text = Conversions.ToString(1);
            if (Conversion.Val(QtyBigger.Text) == 0d)
                return;

            Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text));
            RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text));
            WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text));
            MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text));
        }
        private void Qty2nd_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(QtyBigger.Text) == 0d)
                return;
            Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
        }
        private void Qty3rd_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(QtyBigger.Text) == 0d)
                return;
            Cost3rd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
            RetailAmt3rd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
            WholeSale3rd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
            MRPPrice3rd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
        }
        private void Qty4th_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(QtyBigger.Text) == 0d)
                return;
            Cost4th.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
            RetailAmt4th.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
            WholeSale4th.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
            MRPPrice4th.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
        }

        private void RetailPerBigger_TextChanged(object sender, EventArgs e)
        {
            RetailAmtBigger.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) * Conversion.Val(RetailPerBigger.Text) / 100.0 + Conversion.Val(CostBigger.Text));
        }
        private void RetailPer2nd_TextChanged(object sender, EventArgs e)
        {
            RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(Cost2nd.Text) * Conversion.Val(RetailPer2nd.Text) / 100.0 + Conversion.Val(Cost2nd.Text));
        }
        private void RetailPer3rd_TextChanged(object sender, EventArgs e)
        {
            RetailAmt3rd.Text = Conversions.ToString(Conversion.Val(Cost3rd.Text) * Conversion.Val(RetailPer3rd.Text) / 100.0 + Conversion.Val(Cost3rd.Text));
        }
        private void RetailPer4th_TextChanged(object sender, EventArgs e)
        {
            RetailAmt4th.Text = Conversions.ToString(Conversion.Val(Cost4th.Text) * Conversion.Val(RetailPer4th.Text) / 100.0 + Conversion.Val(Cost4th.Text));
        }

        private void WholePerBigger_TextChanged(object sender, EventArgs e)
        {
            WholeSaleBigger.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) * Conversion.Val(WholePerBigger.Text) / 100.0 + Conversion.Val(CostBigger.Text));
        }
        private void WholePer2nd_TextChanged(object sender, EventArgs e)
        {
            WholeSale2nd.Text = Conversions.ToString(Conversion.Val(Cost2nd.Text) * Conversion.Val(WholePer2nd.Text) / 100.0 + Conversion.Val(Cost2nd.Text));
        }
        private void WholePer3rd_TextChanged(object sender, EventArgs e)
        {
            WholeSale3rd.Text = Conversions.ToString(Conversion.Val(Cost3rd.Text) * Conversion.Val(WholePer3rd.Text) / 100.0 + Conversion.Val(Cost3rd.Text));
        }
        private void WholePer4th_TextChanged(object sender, EventArgs e)
        {
            WholeSale4th.Text = Conversions.ToString(Conversion.Val(Cost4th.Text) * Conversion.Val(WholePer4th.Text) / 100.0 + Conversion.Val(Cost4th.Text));
        }

        private void MRPBPerBigger_TextChanged(object sender, EventArgs e)
        {
            MRPPriceBigger.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) * Conversion.Val(MRPBPerBigger.Text) / 100.0 + Conversion.Val(CostBigger.Text));
        }
        private void MRPBPer2nd_TextChanged(object sender, EventArgs e)
        {
            MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(Cost2nd.Text) * Conversion.Val(MRPBPer2nd.Text) / 100.0 + Conversion.Val(Cost2nd.Text));
        }
        private void MRPBPer3rd_TextChanged(object sender, EventArgs e)
        {
            MRPPrice3rd.Text = Conversions.ToString(Conversion.Val(Cost3rd.Text) * Conversion.Val(MRPBPer3rd.Text) / 100.0 + Conversion.Val(Cost3rd.Text));
        }
        private void MRPBPer4th_TextChanged(object sender, EventArgs e)
        {
            MRPPrice4th.Text = Conversions.ToString(Conversion.Val(Cost4th.Text) * Conversion.Val(MRPBPer4th.Text) / 100.0 + Conversion.Val(Cost4th.Text));
        }


    }
}
