using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class EditItemFrm : System.Windows.Forms.Form
    {
        private void Timer1_Tick(object sender, EventArgs e)
        {
            DecimalPlaceBtn_Click(sender, e);
            if (Operators.CompareString(SrvRemindercmb.Text, "Enabled", false) == 0)
                ReminderChk.Checked = true;
            else
            {
                ReminderChk.Checked = false;
            }
            Timer1.Enabled = false;
        }

        private void CategoryCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        private void CategoryCmb_LostFocus(object sender, EventArgs e)
        {
            TaxClassCmb.Text = CategoryDefTaxClassTextBox.Text;
        }

        private void NewSectionBtn_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.NewSection.MdiParent = My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.NewSection.Show();
        }

        private void SrvReminderTxt_TextChanged(object sender, EventArgs e)
        {
            if (Conversion.Val(SrvReminderTxt.Text) != 0d)
            {
                if (Operators.CompareString(DueTittleCmb.Text, "Nill", false) == 0)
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

        private void UnitCmb_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(UnitCmb.Text, "Unit Conversion", false) == 0)
            {
                ConversionPnl.Visible = true;

                UnitConvertionHeadTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
                UnitConvertionHeadTableAdapter.FillByConvItemCode(DordaFenDBDataSet.UnitConvertionHead, itemcodeedit.Text);
                int i = 0;
                int loopTo = Conversions.ToInteger(UnitConvertionHeadDataGridView.RowCount - 1);
                for (i = 0; i <= loopTo; i++)
                {
                    if (i == 0)
                    {
                        UnitNameBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[1].Value);
                        QtyBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[2].Value);
                        ConvUnitBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[3].Value);
                        CostBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[4].Value);
                        RetailAmtBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[5].Value);
                        WholeSaleBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[6].Value);
                        MRPPriceBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[7].Value);
                        BarcodeBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[8].Value);
                        ItemNameBigger.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[9].Value);
                    }

                    if (i == 1)
                    {
                        UnitName2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[1].Value);
                        Qty2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[2].Value);
                        ConvUnit2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[3].Value);
                        Cost2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[4].Value);
                        RetailAmt2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[5].Value);
                        WholeSale2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[6].Value);
                        MRPPrice2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[7].Value);
                        Barcode2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[8].Value);
                        ItemName2nd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[9].Value);
                    }

                    if (i == 2)
                    {
                        UnitName3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[1].Value);
                        Qty3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[2].Value);
                        ConvUnit3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[3].Value);
                        Cost3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[4].Value);
                        RetailAmt3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[5].Value);
                        WholeSale3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[6].Value);
                        MRPPrice3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[7].Value);
                        Barcode3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[8].Value);
                        ItemName3rd.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[9].Value);
                    }

                    if (i == 3)
                    {
                        UnitName4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[1].Value);
                        Qty4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[2].Value);
                        ConvUnit4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[3].Value);
                        Cost4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[4].Value);
                        RetailAmt4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[5].Value);
                        WholeSale4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[6].Value);
                        MRPPrice4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[7].Value);
                        Barcode4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[8].Value);
                        ItemName4th.Text = Conversions.ToString(UnitConvertionHeadDataGridView.Rows[i].Cells[9].Value);
                    }
                }
            }

            else
                ConversionPnl.Visible = false;
        }

        private void MoreConverChk_CheckedChanged(object sender, EventArgs e)
        {
            if (MoreConverChk.Checked)
                MoreConvPnl.Visible = true;
            else
                MoreConvPnl.Visible = false;
        }

        private void FillByConvItemCodeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                UnitConvertionHeadTableAdapter.FillByConvItemCode(DordaFenDBDataSet.UnitConvertionHead, ConvItemCodeToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void testbtn_Click(object sender, EventArgs e)
        {
        }

        private void UnitNameBigger_TextChanged(object sender, EventArgs e)
        {
            ItemNameBigger.Text = ItemNameTxt.Text + " " + UnitNameBigger.Text;
        }

        private void UnitName2nd_TextChanged(object sender, EventArgs e)
        {
            ItemName2nd.Text = ItemNameTxt.Text + " " + UnitName2nd.Text;
        }

        private void UnitName3rd_TextChanged(object sender, EventArgs e)
        {
            ItemName3rd.Text = ItemNameTxt.Text + " " + UnitName3rd.Text;
        }

        private void UnitName4th_TextChanged(object sender, EventArgs e)
        {
            ItemName4th.Text = ItemNameTxt.Text + " " + UnitName4th.Text;
        }

        private void UnitName2nd_GotFocus(object sender, EventArgs e)
        {
        }

        private void Qty2nd_TextChanged(object sender, EventArgs e)
        {
            Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
        }

        private void Qty3rd_TextChanged(object sender, EventArgs e)
        {
            Cost3rd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
            RetailAmt3rd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
            WholeSale3rd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
            MRPPrice3rd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty3rd.Text));
        }

        private void Qty4th_TextChanged(object sender, EventArgs e)
        {
            Cost4th.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
            RetailAmt4th.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
            WholeSale4th.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
            MRPPrice4th.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty4th.Text));
        }

        private void RetailPerBigger_TextChanged(object sender, EventArgs e)
        {
            RetailAmtBigger.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) * Conversion.Val(RetailPerBigger.Text) / 100d + Conversion.Val(CostBigger.Text));
        }

        private void RetailPer2nd_TextChanged(object sender, EventArgs e)
        {
            RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(Cost2nd.Text) * Conversion.Val(RetailPer2nd.Text) / 100d + Conversion.Val(Cost2nd.Text));
        }

        private void RetailPer3rd_TextChanged(object sender, EventArgs e)
        {
            RetailAmt3rd.Text = Conversions.ToString(Conversion.Val(Cost3rd.Text) * Conversion.Val(RetailPer3rd.Text) / 100d + Conversion.Val(Cost3rd.Text));
        }

        private void RetailPer4th_TextChanged(object sender, EventArgs e)
        {
            RetailAmt4th.Text = Conversions.ToString(Conversion.Val(Cost4th.Text) * Conversion.Val(RetailPer4th.Text) / 100d + Conversion.Val(Cost4th.Text));
        }

        private void WholePerBigger_TextChanged(object sender, EventArgs e)
        {
            WholeSaleBigger.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) * Conversion.Val(WholePerBigger.Text) / 100d + Conversion.Val(CostBigger.Text));
        }

        private void WholePer2nd_TextChanged(object sender, EventArgs e)
        {
            WholeSale2nd.Text = Conversions.ToString(Conversion.Val(Cost2nd.Text) * Conversion.Val(WholePer2nd.Text) / 100d + Conversion.Val(Cost2nd.Text));
        }

        private void WholePer3rd_TextChanged(object sender, EventArgs e)
        {
            WholeSale3rd.Text = Conversions.ToString(Conversion.Val(Cost3rd.Text) * Conversion.Val(WholePer3rd.Text) / 100d + Conversion.Val(Cost3rd.Text));
        }

        private void WholePer4th_TextChanged(object sender, EventArgs e)
        {
            WholeSale4th.Text = Conversions.ToString(Conversion.Val(Cost4th.Text) * Conversion.Val(WholePer4th.Text) / 100d + Conversion.Val(Cost4th.Text));
        }

        private void MRPBPerBigger_TextChanged(object sender, EventArgs e)
        {
            MRPPriceBigger.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) * Conversion.Val(MRPBPerBigger.Text) / 100d + Conversion.Val(CostBigger.Text));
        }

        private void MRPBPer2nd_TextChanged(object sender, EventArgs e)
        {
            MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(Cost2nd.Text) * Conversion.Val(MRPBPer2nd.Text) / 100d + Conversion.Val(Cost2nd.Text));
        }

        private void MRPBPer3rd_TextChanged(object sender, EventArgs e)
        {
            MRPPrice3rd.Text = Conversions.ToString(Conversion.Val(Cost3rd.Text) * Conversion.Val(MRPBPer3rd.Text) / 100d + Conversion.Val(Cost3rd.Text));
        }

        private void MRPBPer4th_TextChanged(object sender, EventArgs e)
        {
            MRPPrice4th.Text = Conversions.ToString(Conversion.Val(Cost4th.Text) * Conversion.Val(MRPBPer4th.Text) / 100d + Conversion.Val(Cost4th.Text));
        }

        private void FillByLedLedgerTypeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                LedgerHeadTblTableAdapter.FillByLedLedgerType(DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void CostBigger_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(Qty3rd.Text, "", false) != 0)
                Qty3rd_TextChanged(sender, e);
            if (Operators.CompareString(Qty4th.Text, "", false) != 0)
                Qty4th_TextChanged(sender, e);
            if (Operators.CompareString(Qty2nd.Text, "", false) != 0)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }

        private void RetailAmtBigger_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(Qty3rd.Text, "", false) != 0)
                Qty3rd_TextChanged(sender, e);
            if (Operators.CompareString(Qty4th.Text, "", false) != 0)
                Qty4th_TextChanged(sender, e);
            if (Operators.CompareString(Qty2nd.Text, "", false) != 0)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }

        private void WholeSaleBigger_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(Qty3rd.Text, "", false) != 0)
                Qty3rd_TextChanged(sender, e);
            if (Operators.CompareString(Qty4th.Text, "", false) != 0)
                Qty4th_TextChanged(sender, e);
            if (Operators.CompareString(Qty2nd.Text, "", false) != 0)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }

        private void MRPPriceBigger_TextChanged(object sender, EventArgs e)
        {
            if (Operators.CompareString(Qty3rd.Text, "", false) != 0)
                Qty3rd_TextChanged(sender, e);
            if (Operators.CompareString(Qty4th.Text, "", false) != 0)
                Qty4th_TextChanged(sender, e);
            if (Operators.CompareString(Qty2nd.Text, "", false) != 0)
            {
                Cost2nd.Text = Conversions.ToString(Conversion.Val(CostBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                RetailAmt2nd.Text = Conversions.ToString(Conversion.Val(RetailAmtBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                WholeSale2nd.Text = Conversions.ToString(Conversion.Val(WholeSaleBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
                MRPPrice2nd.Text = Conversions.ToString(Conversion.Val(MRPPriceBigger.Text) / Conversion.Val(QtyBigger.Text) * Conversion.Val(Qty2nd.Text));
            }
        }
    }
}
