using System;
using System.Data.SqlClient;
using System.Net.Mail;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using QRCoder;

namespace DordaFen
{
    public partial class FinanceReportFrm : Form
    {

            // Function to Get Inventory Opening Stock from Ledger
            public void GetInventoryOPStock()
            {
                // Inventory Opening Stock
                if (AllCheck.Checked)
                {

                    try
                    {
                        // Create a new SQL Connection
                        string connectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text
                                                + ";Persist Security Info=True";

                        using (SqlConnection conn = new SqlConnection(connectionString))
                        {

                            // SQL Query
                            string sql = @"
    SELECT 
        ISNULL(SUM(LedDr),0) - ISNULL(SUM(LedCr),0) AS Balance
    FROM LedgerMainTBL
    WHERE LedLedgerName = @LedgerName
      AND LedDate BETWEEN @StartDate AND @EndDate";



                            // Create Command
                            using (SqlCommand cmd = new SqlCommand(sql, conn))
                            {

                                // Parameters
                                cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
                                cmd.Parameters.AddWithValue("@LedgerName", "Inventory");
                                cmd.Parameters.AddWithValue("@StartDate", OldDate.Value.Date);
                                cmd.Parameters.AddWithValue("@EndDate", PandLEndDate.Value.Date);



                                // Open Connection
                                conn.Open();

                                // Execute Scalar
                                object result = cmd.ExecuteScalar();

                                // Convert to variable
                                decimal InventoryOpStockAmt = 0;

                                if (result != DBNull.Value)
                                    InventoryOpStockAmt = Convert.ToDecimal(result);


                                // Close Connection
                                conn.Close();



                                // Add rows to DataGridView
                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "          Opening Stock";
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = InventoryOpStockAmt;
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = 0;

                                // Load Closing Stock
                                getinventoryclstock();
                            }
                        }
                    }
                    catch (Exception ex)
                    {
                        // Ignore Errors
                    }
                }

                else
                {

                    try
                    {
                        // Create a new SQL Connection
                        string connectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text
                                                + ";Persist Security Info=True";

                        using (SqlConnection conn = new SqlConnection(connectionString))
                        {

                            // SQL Query
                            string sql = @"
                SELECT 
                    ISNULL(SUM(LedDr),0) - ISNULL(SUM(LedCr),0) AS Balance
                FROM LedgerMainTBL
                WHERE LedBranch = @Branch
                  AND LedLedgerName = @LedgerName
                  AND LedDate BETWEEN @StartDate AND @EndDate
            ";



                            // Create Command
                            using (SqlCommand cmd = new SqlCommand(sql, conn))
                            {

                                // Parameters
                                cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
                                cmd.Parameters.AddWithValue("@LedgerName", "Inventory");
                                cmd.Parameters.AddWithValue("@StartDate", OldDate.Value.Date);
                                cmd.Parameters.AddWithValue("@EndDate", PandLEndDate.Value.Date);



                                //Open Connection
                                conn.Open();

                                // Execute Scalar
                                object result = cmd.ExecuteScalar();

                                // Convert to variable
                                decimal InventoryOpStockAmt = 0;

                                if (result != DBNull.Value)
                                    InventoryOpStockAmt = Convert.ToDecimal(result);



                                // Close Connection
                                conn.Close();



                                // Add rows to DataGridView
                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "          Opening Stock";
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = InventoryOpStockAmt;
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = 0;

                                // Load Closing Stock
                                getinventoryclstock();
                            }
                        }
                    }
                    catch (Exception ex)
                    {
                        // Ignore Errors
                    }


                }
            }


            // Function to Get Inventory Closing Stock from Ledger
            public void getinventoryclstock()
            {
                // Inventory Closing Stock
                if (AllCheck.Checked)
                {

                    try
                    {
                        // Create a new SQL Connection
                        string connectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text
                                                + ";persist security info=true";

                        using (SqlConnection conn = new SqlConnection(connectionString))
                        {

                            // SQL Query
                            string sql = @"
    SELECT 
        ISNULL(SUM(leddr), 0) - ISNULL(SUM(ledcr), 0) AS balance
    FROM ledgermaintbl
    WHERE ledledgername = @ledgername
      AND leddate BETWEEN @startdate AND @enddate
";



                            // Create Command
                            using (SqlCommand cmd = new SqlCommand(sql, conn))
                            {

                                // Parameters
                                cmd.Parameters.AddWithValue("@branch", BranchCombo.Text);
                                cmd.Parameters.AddWithValue("@ledgername", "inventory");
                                cmd.Parameters.AddWithValue("@startdate", OldDate.Value.Date);
                                cmd.Parameters.AddWithValue("@enddate", EndDate.Value.Date);



                                // Open Connection
                                conn.Open();

                                // Execute Scalar
                                object result = cmd.ExecuteScalar();

                                // Convert to decimal
                                decimal InventoryClStockAmt = 0;

                                if (result != DBNull.Value)
                                    InventoryClStockAmt = Convert.ToDecimal(result);



                                // Close Connection
                                conn.Close();



                                // Add rows to DataGridView
                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "          Closing Stock";
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = 0;
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = InventoryClStockAmt;



                                // Load function
                                NetDirectExpenses();
                            }
                        }
                    }
                    catch (Exception ex)
                    {
                        // Ignore Error
                    }
                }

                else
                {

                    try
                    {
                        // Create a new SQL Connection
                        string connectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text
                                                + ";persist security info=true";

                        using (SqlConnection conn = new SqlConnection(connectionString))
                        {

                            // SQL Query
                            string sql = @"
                select 
                    isnull(sum(leddr),0) - isnull(sum(ledcr),0) as balance
                from ledgermaintbl
                where ledbranch = @branch
                  and ledledgername = @ledgername
                  and leddate between @startdate and @enddate
            ";



                            // Create Command
                            using (SqlCommand cmd = new SqlCommand(sql, conn))
                            {

                                // Parameters
                                cmd.Parameters.AddWithValue("@branch", BranchCombo.Text);
                                cmd.Parameters.AddWithValue("@ledgername", "inventory");
                                cmd.Parameters.AddWithValue("@startdate", OldDate.Value.Date);
                                cmd.Parameters.AddWithValue("@enddate", EndDate.Value.Date);



                                // Open Connection
                                conn.Open();

                                // Execute Scalar
                                object result = cmd.ExecuteScalar();

                                // Convert to decimal
                                decimal InventoryClStockAmt = 0;

                                if (result != DBNull.Value)
                                    InventoryClStockAmt = Convert.ToDecimal(result);



                                // Close Connection
                                conn.Close();



                                // Add rows to DataGridView
                                PandLVerticalTBLBindingSource.AddNew();
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "          Closing Stock";
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[6].Value = 0;
                                PandLVerticalTBLDataGridView.CurrentRow.Cells[7].Value = InventoryClStockAmt;



                                // Load function
                                NetDirectExpenses();
                            }
                        }
                    }
                    catch (Exception ex)
                    {
                        // Ignore Error
                    }

                }
            }


            // Function to calculate direct expenses
            private void NetDirectExpenses()
            {
                string TotalDirectDr;
                string NetDirectExpDrTxt = Conversions.ToString(0);

                int i = 0;
                int loopTo = PandLVerticalTBLDataGridView.RowCount - 1;
                for (i = 0; i <= loopTo; i++)
                    NetDirectExpDrTxt = Conversions.ToString(Operators.AddObject(NetDirectExpDrTxt, PandLVerticalTBLDataGridView.Rows[i].Cells[6].Value));

                TotalDirectDr = Conversions.ToString(Conversions.ToDouble(NetDirectExpDrTxt) - Conversion.Val(DirectIncDrTXT.Text));
                DirectExpDrTxt.Text = TotalDirectDr;


                string TotalDirectCr;
                string NetDirectExpCrTxt = Conversions.ToString(0);

                int b = 0;
                int loopTo1 = PandLVerticalTBLDataGridView.RowCount - 1;
                for (b = 0; b <= loopTo1; b++)
                    NetDirectExpCrTxt = Conversions.ToString(Operators.AddObject(NetDirectExpCrTxt, PandLVerticalTBLDataGridView.Rows[b].Cells[7].Value));

                TotalDirectCr = Conversions.ToString(Conversions.ToDouble(NetDirectExpCrTxt) - Conversion.Val(DirectIncCrTXT.Text));
                DirectExpCrTxt.Text = TotalDirectCr;


                // Total Direct Expenses
                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "Total Direct Expenses";

                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Dr : " + Conversions.ToString(Conversion.Val(TotalDirectDr));

                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total Cr : " + Conversions.ToString(Conversion.Val(TotalDirectCr));

                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Total : " + Conversions.ToString(Conversion.Val(TotalDirectDr) - Conversion.Val(TotalDirectCr));

                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";




                // Gross Profit
                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "     Gross Profit : " + Conversions.ToString(Conversion.Val(NetDirectExpCrTxt) - Conversion.Val(NetDirectExpDrTxt));

                PandLVerticalTBLBindingSource.AddNew();
                PandLVerticalTBLDataGridView.CurrentRow.Cells[2].Value = "   ";

                GrossProfitTxt.Text = Conversions.ToString(Conversion.Val(NetDirectExpCrTxt) - Conversion.Val(NetDirectExpDrTxt));

                ScrollTreeViewNodes4();
            }
        }
}
