/*
 * Works out opening and closing stock values for the final-accounts screen. It rewrites the
 * per-item StockIN and StockOUT totals in ItemHeadTbl, then prices them through the item grid.
 * OKBtn_Click starts a chain in which each handler calls the next: totals up to the day before
 * StartDate are written and summed into OpeningStk, then totals up to EndDate are written and
 * summed into ClosingStk, and then the selected report handler runs. All steps share the
 * con250–con253 connections and the same two database columns, so each opening figure must be read
 * before the closing pass overwrites it.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class FinalAccountsFrm : Form
    {
        private void OKBtn_Click(object sender, EventArgs e)
        {
            // The ledger adapter uses the connection text from Form1's DTConText box as it stands,
            // without the Persist Security Info suffix that the stock queries add.
            LedgerHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            LedgerHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.LedgerHeadTbl);
            // Sorts the refilled ledger grid descending on the column at index 3 before any
            // valuation runs.
            LedgerHeadTblDataGridView.Sort(LedgerHeadTblDataGridView.Columns[3], ListSortDirection.Descending);
            // CompareString with TextCompare false is a binary, case-sensitive match, so the combo
            // text must equal the literal exactly. If it matches neither option, OK only refreshes
            // the ledger grid.
            if (Operators.CompareString(stockvaluationcmb.Text, "By Vouchers Value", false) == 0)
                OpeningStockBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            // "By Item Cost" starts the chain StkInBtn → OutBtn → Button34 → closingin →
            // closingout → closingload, which ends in the report handler.
            if (Operators.CompareString(stockvaluationcmb.Text, "By Item Cost", false) == 0)
                StkInBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        private void Button15_Click(object sender, EventArgs e)
        {
        }

        private void OpeningStk_TextChanged(object sender, EventArgs e)
        {
        }

        private void ClosingStk_TextChanged(object sender, EventArgs e)
        {
        }

        private void StkInBtn_Click(object sender, EventArgs e)
        {
            // Opening stock covers OldDate through the day before StartDate. OutBtn reads this
            // picker again, so it relies on StkInBtn having set it first.
            OpeningstkLastDate.Value = StartDate.Value.AddDays(-1.0);
            // Two independent if blocks, not if/else. Exactly one of them runs, depending on
            // AllCheck.
            if (!AllCheck.Checked)
            {
                string branch = BranchCombo.Text;
                string text = " BEGIN";
                // The branch is passed as a parameter, but the dates are spliced into the SQL as
                // MM/dd/yyyy literals. The server must read that format as month/day for the range
                // to be correct. BETWEEN includes both end dates.
                string text2 = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "');";
                string text3 = " SET @Counter = @Counter +1";
                string text4 = " END";
                // The batch wraps the UPDATE in a T-SQL WHILE loop with @Counter running from 1 to
                // @Qty (50). The same statement therefore executes on each of the 50 passes before
                // the batch ends.
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text2 + text3 + text4;
                // Sets the connection text on the shared field, then closes the connection if it
                // was left open, then reopens it for this batch.
                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text+ ";Persist Security Info=True";
                if (con250.State == ConnectionState.Open)
                    con250.Close();
                con250.Open();
                cmd250 = con250.CreateCommand();
                cmd250.CommandType = CommandType.Text;
                cmd250.CommandText = cmdText;
                cmd250.Parameters.AddWithValue("@Branch", branch);
                // The correlated subquery fills StockIN on every ItemHeadTbl row. Items with no
                // matching transactions get NULL, because SUM over zero rows yields NULL.
                cmd250.ExecuteNonQuery();
                con250.Close();
                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == ConnectionState.Open)
                    con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = CommandType.Text;
                // A second statement turns those NULLs into 0. This lets the later grid arithmetic
                // and the closing pass treat items without movement as zero stock in.
                cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;";
                cmd252.ExecuteNonQuery();
                con252.Close();
            }
            if (AllCheck.Checked)
            {
                // Instead of filtering by one branch, the all-branches case keeps every
                // transaction whose MBranch differs from this literal.
                string displayallbr = "displayallbranch";
                string text = " BEGIN";
                // Same range and aggregation as the single-branch query. No @Branch parameter is
                // added, because the query text does not use it.
                string text6 = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" + displayallbr + "' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "');";
                string text8 = " SET @Counter = @Counter +1";
                string text9 = " END";
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text6 + text8 + text9;
                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con250.State == ConnectionState.Open)
                    con250.Close();
                con250.Open();
                cmd250 = con250.CreateCommand();
                cmd250.CommandType = CommandType.Text;
                cmd250.CommandText = cmdText;
                cmd250.ExecuteNonQuery();
                con250.Close();
                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == ConnectionState.Open)
                    con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = CommandType.Text;
                cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;";
                cmd252.ExecuteNonQuery();
                con252.Close();
            }
            // Hands on to the stock-out step with the same sender and event args, so the opening
            // valuation continues without further user input.
            OutBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Mirrors StkInBtn for MQtyOUT into StockOUT, over OldDate to OpeningstkLastDate. It uses
        /// con251/cmd251 and con253/cmd253, which keep it apart from the stock-in connections.
        /// </summary>
        private void OutBtn_Click(object sender, EventArgs e)
        {
            if (!AllCheck.Checked)
            {
                string branch = BranchCombo.Text;
                string text = " BEGIN";
                // Date bounds come from the picker StkInBtn just set. Called directly, OutBtn
                // would use whatever value that picker already held.
                string text2 = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "');";
                string text3 = " SET @Counter = @Counter +1";
                string text4 = " END";
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text2 + text3 + text4;
                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open)
                    con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = cmdText;
                cmd251.Parameters.AddWithValue("@Branch", branch);
                cmd251.ExecuteNonQuery();
                con251.Close();
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open)
                    con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                // Sets StockOUT to zero where the sum was NULL, as the stock-in step does for
                // StockIN.
                cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }
            if (AllCheck.Checked)
            {
                // Excludes transactions whose MBranch equals this literal, in the same way the
                // stock-in all-branches query excludes its own literal.
                string displayallbr = "displayallbranches";
                string text = " BEGIN";
                string text6 = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" + displayallbr + "' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + OpeningstkLastDate.Value.ToString("MM/dd/yyyy") + "');";
                string text8 = " SET @Counter = @Counter +1";
                string text9 = " END";
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text6 + text8 + text9;
                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open)
                    con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = cmdText;
                cmd251.ExecuteNonQuery();
                con251.Close();
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open)
                    con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }
            // With both opening totals now in the database, this moves on to reloading and pricing
            // the item grid.
            Button34_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Reloads ItemHeadTbl so the grid shows the totals just written, computes a value for each
        /// row, and stores their sum in OpeningStk.
        /// </summary>
        private void Button34_Click(object sender, EventArgs e)
        {
            ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);

            // The filter hides the placeholder item row, so it is not counted in the valuation.
            ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'";
            int num = 0;
            // RowCount − 1 is the last index. An empty grid gives −1, the loop is skipped, and
            // OpeningStk becomes 0.
            int num11 = checked(ItemHeadTblDataGridView.RowCount - 1);
            num = 0;
            while (num <= num11)
            {
                // Column 3 is set to Val(column 14) − Val(column 15). Val reads a missing or
                // non-numeric cell as 0. For example, 120 and 45 give 75.
                ItemHeadTblDataGridView.Rows[num].Cells[3].Value = Conversion.Val(RuntimeHelpers.GetObjectValue(ItemHeadTblDataGridView.Rows[num].Cells[14].Value)) - Conversion.Val(RuntimeHelpers.GetObjectValue(ItemHeadTblDataGridView.Rows[num].Cells[15].Value));
                // Column 11 is column 3 times column 5, using late-bound VB multiplication. For
                // example, 75 × 5 gives 375.
                ItemHeadTblDataGridView.Rows[num].Cells[11].Value = Operators.MultiplyObject(ItemHeadTblDataGridView.Rows[num].Cells[3].Value, ItemHeadTblDataGridView.Rows[num].Cells[5].Value);
                checked { num++; }
            }
            // The running total is held as text. AddObject applies late-bound VB addition to that
            // text and each column 11 value, and the result is converted back to text each pass.
            string total = Conversions.ToString(0);
            int num12 = checked(ItemHeadTblDataGridView.RowCount - 1);
            for (int index = 0; index <= num12; index = checked(index + 1))
                total = Conversions.ToString(Operators.AddObject(total, ItemHeadTblDataGridView.Rows[index].Cells[11].Value));
            // Val turns the final text into a number for display. For example, rows worth 375 and
            // 120 give 495.
            OpeningStk.Text = Conversions.ToString(Conversion.Val(total));
            // Must run only after OpeningStk is set, because closingin overwrites the StockIN
            // totals that this value was based on.
            closingin_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Same StockIN rewrite as StkInBtn, but the range runs from OldDate to EndDate, so the
        /// totals include movement inside the reporting period.
        /// </summary>
        private void closingin_Click(object sender, EventArgs e)
        {
            if (!AllCheck.Checked)
            {
                string branch = BranchCombo.Text;
                string text = " BEGIN";
                // EndDate replaces OpeningstkLastDate here. This is the only difference from the
                // opening stock-in query.
                string text2 = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string text3 = " SET @Counter = @Counter +1";
                string text4 = " END";

                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text2 + text3 + text4;
                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con250.State == ConnectionState.Open)
                    con250.Close();
                con250.Open();
                cmd250 = con250.CreateCommand();
                cmd250.CommandType = CommandType.Text;
                cmd250.CommandText = cmdText;
                cmd250.Parameters.AddWithValue("@Branch", branch);
                cmd250.ExecuteNonQuery();
                con250.Close();
                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == ConnectionState.Open)
                    con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = CommandType.Text;
                // Sets StockIN to 0 for items with no transactions in the longer range.
                cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;";
                cmd252.ExecuteNonQuery();
                con252.Close();
            }
            if (AllCheck.Checked)
            {
                // All-branches variant: keeps every MBranch except this literal.
                string displayallbr = "displayallbranches";
                string text = " BEGIN";
                string text6 = " UPDATE ItemHeadTbl SET StockIN = (SELECT SUM(MQtyIN) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" + displayallbr + "' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string text8 = " SET @Counter = @Counter +1";
                string text9 = " END";
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text6 + text8 + text9;
                con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con250.State == ConnectionState.Open)
                    con250.Close();
                con250.Open();
                cmd250 = con250.CreateCommand();
                cmd250.CommandType = CommandType.Text;
                cmd250.CommandText = cmdText;
                cmd250.ExecuteNonQuery();
                con250.Close();
                con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con252.State == ConnectionState.Open)
                    con252.Close();
                con252.Open();
                cmd252 = con252.CreateCommand();
                cmd252.CommandType = CommandType.Text;
                cmd252.CommandText = "Update ItemHeadTbl SET StockIN = '0' Where StockIN Is NULL;";
                cmd252.ExecuteNonQuery();
                con252.Close();
            }

            // Continues to the closing stock-out rewrite.
            closingout_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Rewrites StockOUT over OldDate to EndDate through con251/con253, the closing counterpart
        /// of OutBtn.
        /// </summary>
        private void closingout_Click(object sender, EventArgs e)
        {
            if (!AllCheck.Checked)
            {
                string branch = BranchCombo.Text;
                string text = " BEGIN";
                // The branch is bound as @Branch. The dates are literal MM/dd/yyyy text, as in the
                // other queries.
                string text2 = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch = @Branch and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string text3 = " SET @Counter = @Counter +1";
                string text4 = " END";
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text2 + text3 + text4;
                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open)
                    con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = cmdText;
                cmd251.Parameters.AddWithValue("@Branch", branch);
                cmd251.ExecuteNonQuery();
                con251.Close();
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open)
                    con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                // Sets StockOUT to 0 where no outgoing transactions matched the range.
                cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }
            if (AllCheck.Checked)
            {
                string displayallbr = "displayallbranches";
                string text = " BEGIN";
                string text6 = " UPDATE ItemHeadTbl SET StockOUT = (SELECT SUM(MQtyOUT) FROM TransactionsTBL WHERE MItemCode = ItemCode AND MBranch <> '" + displayallbr + "' and MDate between '" + OldDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string text8 = " SET @Counter = @Counter +1";
                string text9 = " END";
                string cmdText = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + text + text6 + text8 + text9;
                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open)
                    con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = cmdText;
                cmd251.ExecuteNonQuery();
                con251.Close();
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open)
                    con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                cmd253.CommandText = "Update ItemHeadTbl SET StockOUT = '0' Where StockOUT Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }
            // Both closing totals are now in the database, so the grid can be reloaded and priced.
            closingload_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        /// <summary>
        /// Repeats Button34's reload and pricing against the closing totals. It then writes
        /// ClosingStk and runs the report chosen by the radio buttons.
        /// </summary>
        private void closingload_Click(object sender, EventArgs e)
        {
            ItemHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            ItemHeadTblTableAdapter.Fill(this.DordaFenDBDataSet.ItemHeadTbl);

            // Filters out the placeholder item again, because the refill replaces the table
            // contents.
            ItemHeadTblBindingSource.Filter = "ItemCode <> 'Display All Items'";
            int num = 0;
            int num11 = checked(ItemHeadTblDataGridView.RowCount - 1);
            num = 0;
            while (num <= num11)
            {
                // Closing quantity is Val(column 14) − Val(column 15), as in the opening pass. For
                // example, 200 − 90 gives 110.
                ItemHeadTblDataGridView.Rows[num].Cells[3].Value = Conversion.Val(RuntimeHelpers.GetObjectValue(ItemHeadTblDataGridView.Rows[num].Cells[14].Value)) - Conversion.Val(RuntimeHelpers.GetObjectValue(ItemHeadTblDataGridView.Rows[num].Cells[15].Value));
                // Closing value per row is the closing quantity times column 5.
                ItemHeadTblDataGridView.Rows[num].Cells[11].Value = Operators.MultiplyObject(ItemHeadTblDataGridView.Rows[num].Cells[3].Value, ItemHeadTblDataGridView.Rows[num].Cells[5].Value);
                checked { num++; }
            }
            string total = Conversions.ToString(0);
            int num12 = checked(ItemHeadTblDataGridView.RowCount - 1);
            for (int index = 0; index <= num12; index = checked(index + 1))
                total = Conversions.ToString(Operators.AddObject(total, ItemHeadTblDataGridView.Rows[index].Cells[11].Value));
            // Only ClosingStk is written here. OpeningStk keeps the figure from the earlier pass,
            // so both are available to the report handlers.
            ClosingStk.Text = Conversions.ToString(Conversion.Val(total));

            // Resets the item binding position to the first row before the report handler runs.
            ItemHeadTblBindingSource.MoveFirst();
            // Each checked radio button runs its handler in turn. If none is checked, the chain
            // ends with only the stock fields updated.
            if (RadioButton1.Checked)
                TBBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (RadioButton2.Checked)
                PLBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (RadioButton3.Checked)
                Bsheet_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }

        private void AccTBtblDataGridView_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
        }

        /// <summary>
        /// Opens the statement of accounts for the double-clicked row. It first checks the current
        /// user's permission and the installed package.
        /// </summary>
        private void AccTBtblDataGridView_DoubleClick(object sender, EventArgs e)
        {
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open)
                con21.Close();
            con21.Open();
            cmd21 = con21.CreateCommand();
            cmd21.CommandType = CommandType.Text;
            // Looks up the PView setting for the logged-in user on the "Statement Of Accounts"
            // entry. The user name is bound as a parameter.
            cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserName and PVoucher = 'Statement Of Accounts'";
            cmd21.Parameters.AddWithValue("@UserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
            // ExecuteNonQuery runs the SELECT once without reading results. The reader below runs
            // it again to get the value.
            cmd21.ExecuteNonQuery();
            string text = default;
            SqlDataReader sqlDataReader = cmd21.ExecuteReader();
            // If no permission row exists, text stays null. A null does not equal "Block", so the
            // statement is allowed.
            if (sqlDataReader.Read())
            {
                text = sqlDataReader[0].ToString();
            }
            // Closing the connection also ends the open reader.
            con21.Close();
            // Only the exact value "Block" denies access. Any other value, or none, falls through
            // to the package check.
            if (Operators.CompareString(text, "Block", false) == 0)
            {
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly, null);
            }
            else if (Operators.CompareString(My.MyProject.Forms.MdiMainFrm.PackageLBL.Text, "POS", false) == 0)
            {
                Interaction.MsgBox("For accessing this feature, Required to upgrade your package.", MsgBoxStyle.OkOnly, null);
                Close();
            }
            else
            {
                // The account name is taken from the column at index 2 of the current row and
                // passed to the statement form.
                My.MyProject.Forms.StandardStatement.AccountNameLBL.Text = Conversions.ToString(AccTBtblDataGridView.CurrentRow.Cells[2].Value);
                // Forces single-branch mode on the statement and copies this form's branch and
                // date range. The statement then covers the same period as the accounts.
                My.MyProject.Forms.StandardStatement.AllCheck.Checked = false;
                My.MyProject.Forms.StandardStatement.BranchCombo.Text = BranchCombo.Text;
                My.MyProject.Forms.StandardStatement.StartDate.Value = StartDate.Value;
                My.MyProject.Forms.StandardStatement.EndDate.Value = EndDate.Value;
                // A minimized statement form is maximized. Otherwise Show is called, which opens
                // it or brings it up if it is already loaded.
                if (My.MyProject.Forms.StandardStatement.WindowState == FormWindowState.Minimized)
                    My.MyProject.Forms.StandardStatement.WindowState = FormWindowState.Maximized;
                else
                {
                    My.MyProject.Forms.StandardStatement.Show();
                }
            }
        }

        /// <summary>
        /// Opens the detailed stock report that matches the current valuation mode, as an MDI child
        /// of the main frame.
        /// </summary>
        private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Binary comparison: the combo text must match exactly. For any other text, neither
            // report opens.
            if (Operators.CompareString(stockvaluationcmb.Text, "By Vouchers Value", false) == 0)
            {
                My.MyProject.Forms.StockValueFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.StockValueFrm.Show();
            }

            if (Operators.CompareString(stockvaluationcmb.Text, "By Item Cost", false) == 0)
            {
                My.MyProject.Forms.StockRptFrm.MdiParent = My.MyProject.Forms.MdiMainFrm;
                My.MyProject.Forms.StockRptFrm.Show();
            }
        }
    }  

  }
