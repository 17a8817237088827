/*
 * Fills a stock-balance cell on each transaction grid row. For each row it sums incoming and
 * outgoing quantities in TransactionsTBL from the OldDt date up to that row's date. The sums are
 * filtered by the row's branch and item, and also by batch code when one is present. It then
 * writes the difference into column 56. The Excel button hands the grid to
 * ExportVisibleColumnsToExcel.
 */
using System;
using System.Windows.Forms;
using System.Data;
using System.Data.SqlClient;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;


namespace DordaFen
{
    public partial class ItemWiseTransactionReport : Form
    {
        /// <summary>
        /// Rows are visited by advancing the binding source from the first position, relying on
        /// CurrentRow following that position; k is read once, so the loop runs exactly k times.
        /// </summary>
        private void StockBtn_Click(System.Object sender, EventArgs e)
        {
            int i, k;
            k = TransactionsTBLDataGridView.RowCount;
            TransactionsTBLBindingSource.MoveFirst();
            for (i = 1; i <= k; i++)
            {
                DateTime FromDate = OldDt.Value;
                // The row's own date ends the range, so each balance is cumulative up to that
                // transaction. BETWEEN includes both ends, and SqlDbType.Date drops any time part.
                DateTime ToDate = Convert.ToDateTime(TransactionsTBLDataGridView.CurrentRow.Cells[0].Value);
                string BranchCode = TransactionsTBLDataGridView.CurrentRow.Cells[1].Value.ToString();
                string ItemCode = TransactionsTBLDataGridView.CurrentRow.Cells[14].Value.ToString();
                var BatchCodeo = TransactionsTBLDataGridView.CurrentRow.Cells[23].Value;
                // True means no batch filter: a null, DBNull, empty or whitespace-only batch code
                // sums the whole item's movements.
                bool BatchCode = (BatchCodeo == null || Information.IsDBNull(BatchCodeo) || Operators.CompareString(BatchCodeo.ToString().Trim(), "", false) == 0);
                // A new connection is opened and disposed for every row, using the connection text
                // held on Form1.
                using (SqlConnection con = new SqlConnection(DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True"))
                {
                    con.Open();
                    SqlCommand command;
                    if (BatchCode)
                        command = new SqlCommand("SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode", con);
                    else
                    {
                        command = new SqlCommand("SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode", con);
                    }
                    using (command)
                    {
                        command.Parameters.Add("@StartDate", SqlDbType.Date).Value = FromDate;
                        command.Parameters.Add("@EndDate", SqlDbType.Date).Value = ToDate;
                        command.Parameters.Add("@Branch", SqlDbType.VarChar).Value = BranchCode;
                        command.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCode;
                        if (!BatchCode)
                            command.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = BatchCodeo.ToString();

                        var inValue = command.ExecuteScalar();
                        // SUM over no matching rows yields DBNull, which becomes 0 here so the
                        // subtraction still works.
                        int QtyIn = (((inValue != null) && Information.IsDBNull(inValue) == false) ? Convert.ToInt32(inValue) : 0);

                        SqlCommand command1;

                        if (BatchCode)
                            command1 = new SqlCommand("SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode", con);
                        else
                        {
                            // This query uses the same filters as the incoming query, so the two
                            // sums cover identical rows.
                            command1 = new SqlCommand("SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MDate BETWEEN @StartDate AND @EndDate AND MBranch = @Branch AND MItemCode = @ItemCode AND MBatchCode = @BatchCode", con);
                        }

                        using (command1)
                        {
                            command1.Parameters.Add("@StartDate", SqlDbType.Date).Value = FromDate;
                            command1.Parameters.Add("@EndDate", SqlDbType.Date).Value = ToDate;
                            command1.Parameters.Add("@Branch", SqlDbType.VarChar).Value = BranchCode;
                            command1.Parameters.Add("@ItemCode", SqlDbType.VarChar).Value = ItemCode;
                            if (!BatchCode)
                                command1.Parameters.Add("@BatchCode", SqlDbType.VarChar).Value = BatchCodeo.ToString();

                            var outValueS = command1.ExecuteScalar();
                            int QtyOut = (((outValueS != null) && Information.IsDBNull(outValueS) == false) ? Convert.ToInt32(outValueS) : 0);

                            // Checked arithmetic throws OverflowException instead of wrapping. For
                            // example, 120 in and 45 out stores 75.
                            TransactionsTBLDataGridView.CurrentRow.Cells[56].Value = checked(QtyIn - QtyOut);
                        }
                    }
                    con.Close();
                }
                // Without this step the same current row would be recomputed on every pass.
                TransactionsTBLBindingSource.MoveNext();
            }
        }

        private void ToExcel_Click(object sender, EventArgs e)
        {
            ExportVisibleColumnsToExcel(TransactionsTBLDataGridView);
        }
    }
}
