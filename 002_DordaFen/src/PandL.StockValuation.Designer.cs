namespace DordaFen
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.Data;
    using System.Data.SqlClient;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    public partial class PandL : Form
    {
        // Opening Stock
        private void openingstkbtn_Click(object sender, EventArgs e)
        {
            ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl);

            ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'";

            int d = default;
            var loopTo = ItemHeadTblDataGridView.RowCount - 1;

            for (d = 0; d <= loopTo; d++)
            {
                ItemHeadTblDataGridView.Rows[d].Cells[3].Value = Conversion.Val(ItemHeadTblDataGridView.Rows[d].Cells[14].Value) - Conversion.Val(ItemHeadTblDataGridView.Rows[d].Cells[15].Value);
                ItemHeadTblDataGridView.Rows[d].Cells[11].Value = Operators.MultiplyObject(ItemHeadTblDataGridView.Rows[d].Cells[3].Value, ItemHeadTblDataGridView.Rows[d].Cells[5].Value);
            }

            string i = Conversions.ToString(0);
            var loopTo1 = ItemHeadTblDataGridView.RowCount - 1;

            for (int s = 0; s <= loopTo1; s++)
                i = Conversions.ToString(Operators.AddObject(i, ItemHeadTblDataGridView.Rows[s].Cells[11].Value));

            OpeningStk.Text = Conversions.ToString(Conversion.Val(i));

            closingin_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        // Closing In
        private void closingin_Click(object sender, EventArgs e)
        {
            if (!AllCheck.Checked)
            {
                string i = BranchCombo.Text;

                // Update StockIN for specific branch
                string begin1 = " BEGIN";
                string statement1 = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch"
                    + " and MDate between @FromDate And @ToDate);";
                string count1 = " SET @Counter = @Counter +1";
                string end1 = " END";

                string queryText1 = "DECLARE @Counter INT\r\n" +
                                     "DECLARE @Qty INT = 50\r\n" +
                                     "SET @Counter = 1\r\n" +
                                     "WHILE @Counter <= @Qty" + begin1 + statement1 + count1 + end1;

                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con250.State == ConnectionState.Open) con250.Close();
                con250.Open();

                cmd250 = con250.CreateCommand();
                cmd250.CommandType = CommandType.Text;
                cmd250.CommandText = queryText1;
                cmd250.Parameters.AddWithValue("@Branch", i);
                cmd250.Parameters.AddWithValue("@FromDate", OldDate.Value.Date);
                cmd250.Parameters.AddWithValue("@ToDate", EndDate.Value.Date);
                cmd250.ExecuteNonQuery();
                con250.Close();

                // Fallback update: handle items for the branch with no transactions by setting StockIN to 0
                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == ConnectionState.Open) con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = CommandType.Text;
                cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;";
                cmd252.ExecuteNonQuery();
                con252.Close();
            }

            if (AllCheck.Checked)
            {
                string ff = "displayallbranches";

                // Update StockIN for all branches
                string begin2 = " BEGIN";
                string statement2 = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" + ff
                    + "' and MDate between @FromDate And @ToDate);";
                string count2 = " SET @Counter = @Counter +1";
                string end2 = " END";

                string queryText2 = "DECLARE @Counter INT\r\n" +
                                     "DECLARE @Qty INT = 50\r\n" +
                                     "SET @Counter = 1\r\n" +
                                     "WHILE @Counter <= @Qty" + begin2 + statement2 + count2 + end2;

                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con250.State == ConnectionState.Open) con250.Close();
                con250.Open();
                cmd250 = con250.CreateCommand();
                cmd250.CommandType = CommandType.Text;
                cmd250.CommandText = queryText2;
                cmd250.Parameters.AddWithValue("@FromDate", OldDate.Value.Date);
                cmd250.Parameters.AddWithValue("@ToDate", EndDate.Value.Date);
                cmd250.ExecuteNonQuery();
                con250.Close();
                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == ConnectionState.Open) con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = CommandType.Text;
                cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;";
                cmd252.ExecuteNonQuery();
                con252.Close();
            }

            closingout_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        // Closing out
        private void closingout_Click(object sender, EventArgs e)
        {
            if (!AllCheck.Checked)
            {
                string i = BranchCombo.Text;

                // Update StockOUT for specific branch
                string begin1 = " BEGIN";
                string statement1 = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch"
                    + " and MDate between @FromDate And @ToDate);";
                string count1 = " SET @Counter = @Counter +1";
                string end1 = " END";

                string queryText1 = "DECLARE @Counter INT\r\n" +
                                     "DECLARE @Qty INT = 50\r\n" +
                                     "SET @Counter = 1\r\n" +
                                     "WHILE @Counter <= @Qty" + begin1 + statement1 + count1 + end1;

                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open) con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = queryText1;
                cmd251.Parameters.AddWithValue("@Branch", i);
                cmd251.Parameters.AddWithValue("@FromDate", OldDate.Value.Date);
                cmd251.Parameters.AddWithValue("@ToDate", EndDate.Value.Date);
                cmd251.ExecuteNonQuery();
                con251.Close();
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open) con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }

            if (AllCheck.Checked)
            {
                string ff = "displayallbranches";

                // Update StockOUT for all branches
                string begin2 = " BEGIN";
                string statement2 = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" + ff
                    + "' and MDate between @FromDate And @ToDate);";
                string count2 = " SET @Counter = @Counter +1";
                string end2 = " END";

                string queryText2 = "DECLARE @Counter INT\r\n" +
                                     "DECLARE @Qty INT = 50\r\n" +
                                     "SET @Counter = 1\r\n" +
                                     "WHILE @Counter <= @Qty" + begin2 + statement2 + count2 + end2;

                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open) con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = queryText2;
                cmd251.Parameters.AddWithValue("@FromDate", OldDate.Value.Date);
                cmd251.Parameters.AddWithValue("@ToDate", EndDate.Value.Date);
                cmd251.ExecuteNonQuery();
                con251.Close();
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open) con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }

            closingload_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        // Closing Load
        private void closingload_Click(object sender, EventArgs e)
        {
            ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            ItemHeadTblTableAdapter.Fill(DordaFenDBDataSet.ItemHeadTbl);

            ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'";

            int d = default;
            var loopTo = ItemHeadTblDataGridView.RowCount - 1;

            for (d = 0; d <= loopTo; d++)
            {
                ItemHeadTblDataGridView.Rows[d].Cells[3].Value = Conversion.Val(ItemHeadTblDataGridView.Rows[d].Cells[14].Value) - Conversion.Val(ItemHeadTblDataGridView.Rows[d].Cells[15].Value);
                ItemHeadTblDataGridView.Rows[d].Cells[11].Value = Operators.MultiplyObject(ItemHeadTblDataGridView.Rows[d].Cells[3].Value, ItemHeadTblDataGridView.Rows[d].Cells[5].Value);
            }

            string i = Conversions.ToString(0);
            var loopTo1 = ItemHeadTblDataGridView.RowCount - 1;

            for (int s = 0; s <= loopTo1; s++)
                i = Conversions.ToString(Operators.AddObject(i, ItemHeadTblDataGridView.Rows[s].Cells[11].Value));

            ClosingStk.Text = Conversions.ToString(Conversion.Val(i));

            ItemHeadTblBindingSource.MoveFirst();

            if (RadioButton1.Checked == true)
            {
                OPeningStockTxt.Text = OpeningStk.Text;
                ClossingStockTxt.Text = ClosingStk.Text;
            }

            if (RadioButton2.Checked == true)
            {
                OPeningStockTxt.Text = OpeningStockAmountTextBox.Text;
                ClossingStockTxt.Text = ClossingStockAmountTextBox.Text;
            }

            if (RadioButton3.Checked == true)
            {
                OPeningStockTxt.Text = OpeningStockAmountTextBox.Text;
                ClossingStockTxt.Text = ClosingStk.Text;
            }

            if (RadioButton4.Checked == true)
            {
                OPeningStockTxt.Text = OPeningStockTxt.Text;
                ClossingStockTxt.Text = ClossingStockTxt.Text;
            }

            Drbtn_Click(sender, e);
        }

        private void CheckBox1_CheckedChanged(object sender, EventArgs e)
        {
            if (CheckBox1.Checked)
            {
                BalanceSheetLiabilitiesDataGridView.Columns[1].Visible = true;
                BalanceSheetLiabilitiesDataGridView.Columns[2].Visible = true;
                BalanceSheetAssetsDataGridView.Columns[1].Visible = true;
                BalanceSheetAssetsDataGridView.Columns[2].Visible = true;
            }
            else
            {
                BalanceSheetLiabilitiesDataGridView.Columns[1].Visible = false;
                BalanceSheetLiabilitiesDataGridView.Columns[2].Visible = false;
                BalanceSheetAssetsDataGridView.Columns[1].Visible = false;
                BalanceSheetAssetsDataGridView.Columns[2].Visible = false;
            }
        }

        private void CloseBtn_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void RadioButton2_CheckedChanged(object sender, EventArgs e)
        {
            LinkLabel1.Visible = true;
            StockValueCmb.Visible = true;
        }

        private void RadioButton3_CheckedChanged(object sender, EventArgs e)
        {
            LinkLabel1.Visible = true;
            StockValueCmb.Visible = true;
        }

        private void RadioButton1_CheckedChanged(object sender, EventArgs e)
        {
            LinkLabel1.Visible = false;
            StockValueCmb.Visible = false;
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            this.WindowState = FormWindowState.Minimized;
        }

        private void AllCheck_CheckedChanged(object sender, EventArgs e)
        {
            if (AllCheck.Checked)
                BranchCombo.Visible = false;
            else
                BranchCombo.Visible = true;
        }
        private void RadioButton1_Click(object sender, System.EventArgs e)
        {
            Interaction.MsgBox(
        "We do not recommend using this option." + Environment.NewLine +
        "This method calculates inventory valuation based on the Item Master cost." + Environment.NewLine +
        "If the Item Master cost is modified, it will affect your reports and lead to unstable and inconsistent inventory values." + Environment.NewLine + Environment.NewLine +
        "*** RECOMMENDED: Please use the first option (Stock Value from Inventory Ledger) for accurate and reliable results. ***" + Environment.NewLine + Environment.NewLine +
        "Second Issue:" + Environment.NewLine +
        "If you have entered a purchase with landing cost, the Item Master already includes the direct expenses." + Environment.NewLine +
        "The statement will also display the direct expenses again, causing double-counting and affecting the accuracy of your reports.",
        MsgBoxStyle.Exclamation,
        "Warning - Not Recommended"
    );
        }
        private void RadioButton3_Click(System.Object sender, System.EventArgs e)
        {
            Interaction.MsgBox(
                "We do not recommend using this option." + Environment.NewLine +
                "This method calculates Closing inventory valuation based on the Item Master cost." + Environment.NewLine +
                "If the Item Master cost is modified, it will affect your reports and lead to unstable and inconsistent inventory values." + Environment.NewLine + Environment.NewLine +
                "*** RECOMMENDED: Please use the first option (Stock Value from Inventory Ledger) for accurate and reliable results. ***" + Environment.NewLine + Environment.NewLine +
                "Second Issue:" + Environment.NewLine +
                "If you have entered a purchase with landing cost, the Item Master already includes the direct expenses." + Environment.NewLine +
                "The statement will also display the direct expenses again, causing double-counting and affecting the accuracy of your reports.",
                MsgBoxStyle.Exclamation,
                "Warning - Not Recommended"
            );
        }
    }
}
