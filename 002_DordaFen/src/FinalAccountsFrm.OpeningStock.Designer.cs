using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DordaFen.My;
using Microsoft.VisualBasic;
using Microsoft.Reporting.WinForms;

namespace DordaFen
{
    public partial class FinalAccountsFrm : System.Windows.Forms.Form
    {
        private void ViewReport_Click(object sender, EventArgs e)
        {
            ViewReport.Enabled = false;
            this.Cursor = Cursors.WaitCursor;
            ProjectData.ClearProjectError();
            try
            {
                int i = default;
                var loopTo = Conversions.ToInteger(AccTBtblDataGridView.Rows.Count - 2);
                for (i = 0; i <= loopTo; i++)
                    AccTBtblDataGridView.Rows.RemoveAt(0);
                DRBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                CompanyTBLBindingSource.Filter = "ComBranch = '" + Conversions.ToString(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                ReportTittleBindingSource.Filter = "RptBranch = '" + Conversions.ToString(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                RptTittleTextBox.Text = Conversions.ToString(HedderLabel.Text);
                RptDateFrmAndToTextBox.Text = Conversions.ToString(StartDate.Text + " To " + EndDate.Text);
                RptBranchTextBox.Text = Conversions.ToString(MyProject.Forms.MdiMainFrm.branchlbl.Text);
                Validate();
                ReportTittleBindingSource.EndEdit();
                ReportTittleTableAdapter.Update(DordaFenDBDataSet);
                PictureBox1.Visible = false;
                ReportViewer1.Visible = false;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                DRBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                CompanyTBLBindingSource.Filter = "ComBranch = '" + Conversions.ToString(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                ReportTittleBindingSource.Filter = "RptBranch = '" + Conversions.ToString(MyProject.Forms.MdiMainFrm.branchlbl.Text) + "'";
                RptTittleTextBox.Text = Conversions.ToString(HedderLabel.Text);
                RptDateFrmAndToTextBox.Text = Conversions.ToString(StartDate.Text + " To " + EndDate.Text);
                RptBranchTextBox.Text = Conversions.ToString(MyProject.Forms.MdiMainFrm.branchlbl.Text);
                Validate();
                ReportTittleBindingSource.EndEdit();
                ReportTittleTableAdapter.Update(DordaFenDBDataSet);
                PictureBox1.Visible = false;
                ReportViewer1.Visible = false;
                ProjectData.ClearProjectError();
            }
        }

        private void Button1_Click_1(object sender, EventArgs e)
        {
        }

        private void MoreTemplate_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y);
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            if (Operators.CompareString(TemplateCmb.Text, "", false) == 0)
            {
                Interaction.MsgBox("Please select a template");
            }
            else
            {
                ReportViewer1.LocalReport.ReportPath = Conversions.ToString(Environment.CurrentDirectory + @"\Templates\Reports\AccountsReport\" + TemplateCmb.Text + ".rdlc");
                ReportViewer1.RefreshReport();
                ReportViewer1.Visible = true;
            }
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            MyProject.Forms.MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + Conversions.ToString(MyProject.Forms.MdiMainFrm.UserLBL.Text) + "'and PVoucher ='" + Conversions.ToString(HedderLabel.Text) + @"'";
            if (Operators.CompareString(MyProject.Forms.MdiMainFrm.PackageLBL.Text, "POS", false) == 0)
            {
                Timer1.Enabled = false;
                Interaction.MsgBox("For accessing this feature, Required to upgrade your package.");
                Close();
            }
            else if (MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow != null && Operators.ConditionalCompareObjectEqual(MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", false))
            {
                Timer1.Enabled = false;
                Close();
            }

            if (Timer1.Enabled)
                Timer1.Enabled = false;
        }

        private void OpeningStockBtn_Click(object sender, EventArgs e)
        {
            OpeningstkLastDate.Value = StartDate.Value.AddDays(-1.0d);
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string salesVal = default;
            SqlDataReader salesReader = cmd.ExecuteReader();
            if (salesReader.Read())
                salesVal = salesReader[0].ToString();
            con.Close();
            SalesAmtTxt.Text = Conversions.ToString(Conversion.Val(salesVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Sales Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string salesRtnVal = default;
            SqlDataReader salesRtnReader = cmd.ExecuteReader();
            if (salesRtnReader.Read())
                salesRtnVal = salesRtnReader[0].ToString();
            con.Close();
            SalesRtnTxt.Text = Conversions.ToString(Conversion.Val(salesRtnVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string purchaseVal = default;
            SqlDataReader purchaseReader = cmd.ExecuteReader();
            if (purchaseReader.Read())
                purchaseVal = purchaseReader[0].ToString();
            con.Close();
            PurchaseTot.Text = Conversions.ToString(Conversion.Val(purchaseVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Opening Stock' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Opening Stock' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string openingVal = default;
            SqlDataReader openingReader = cmd.ExecuteReader();
            if (openingReader.Read())
                openingVal = openingReader[0].ToString();
            con.Close();
            OpeningStkTxt.Text = Conversions.ToString(Conversion.Val(openingVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment IN' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment IN' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string stockInVal = default;
            SqlDataReader stockInReader = cmd.ExecuteReader();
            if (stockInReader.Read())
                stockInVal = stockInReader[0].ToString();
            con.Close();
            StockInTxt.Text = Conversions.ToString(Conversion.Val(stockInVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Purchase Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase Return' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string purchaseRtnVal = default;
            SqlDataReader purchaseRtnReader = cmd.ExecuteReader();
            if (purchaseRtnReader.Read())
                purchaseRtnVal = purchaseRtnReader[0].ToString();
            con.Close();
            PurchasertnTxt.Text = Conversions.ToString(Conversion.Val(purchaseRtnVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Stock Adjustment OUT' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment OUT' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string stockOutVal = default;
            SqlDataReader stockOutReader = cmd.ExecuteReader();
            if (stockOutReader.Read())
                stockOutVal = stockOutReader[0].ToString();
            con.Close();
            StockOutTxt.Text = Conversions.ToString(Conversion.Val(stockOutVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string receiptVal = default;
            SqlDataReader receiptReader = cmd.ExecuteReader();
            if (receiptReader.Read())
                receiptVal = receiptReader[0].ToString();
            con.Close();
            ReceiptNotes.Text = Conversions.ToString(Conversion.Val(receiptVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string jobCardVal = default;
            SqlDataReader jobCardReader = cmd.ExecuteReader();
            if (jobCardReader.Read())
                jobCardVal = jobCardReader[0].ToString();
            con.Close();
            JobCardsTxt.Text = Conversions.ToString(Conversion.Val(jobCardVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            else
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string deliveryVal = default;
            SqlDataReader deliveryReader = cmd.ExecuteReader();
            if (deliveryReader.Read())
                deliveryVal = deliveryReader[0].ToString();
            con.Close();
            DeliveryNoteTxt.Text = Conversions.ToString(Conversion.Val(deliveryVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch and MTransactionBranch <> @Branch and MVoucherType = 'Stock Transfer' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string transferInVal = default;
            SqlDataReader transferInReader = cmd.ExecuteReader();
            if (transferInReader.Read())
                transferInVal = transferInReader[0].ToString();
            con.Close();
            StockTransferInTxt.Text = Conversions.ToString(Conversion.Val(transferInVal));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch and MTransactionBranch = @Branch and MVoucherType = 'Stock Transfer' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "'";
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            cmd.ExecuteNonQuery();
            string transferOutVal = default;
            SqlDataReader transferOutReader = cmd.ExecuteReader();
            if (transferOutReader.Read())
                transferOutVal = transferOutReader[0].ToString();
            con.Close();
            StoTranOutTxt.Text = Conversions.ToString(Conversion.Val(transferOutVal));
            TotStkinVal.Text = Conversions.ToString(Conversion.Val(PurchaseTot.Text) + Conversion.Val(SalesRtnTxt.Text) + Conversion.Val(OpeningStkTxt.Text) + Conversion.Val(StockInTxt.Text) + Conversion.Val(ReceiptNotes.Text) + Conversion.Val(StockTransferInTxt.Text));
            TotStockoutVal.Text = Conversions.ToString(Conversion.Val(SalesAmtTxt.Text) + Conversion.Val(PurchasertnTxt.Text) + Conversion.Val(StockOutTxt.Text) + Conversion.Val(JobCardsTxt.Text) + Conversion.Val(DeliveryNoteTxt.Text) + Conversion.Val(StoTranOutTxt.Text));
            StkValTot.Text = Conversions.ToString(Conversion.Val(TotStkinVal.Text) - Conversion.Val(TotStockoutVal.Text));
            OpeningStk.Text = StkValTot.Text;
            ClosingStkBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
    }
}
