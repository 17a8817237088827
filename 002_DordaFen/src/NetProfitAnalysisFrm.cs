/*
 * Builds a branch-level profit summary for a date range from two data-set tables. Transaction rows
 * are summed by voucher type, and ledger rows are netted as credit minus debit by ledger group. On
 * load, the branch picker follows the main window's branch label, and result panels whose
 * UsrPrmiss row says Block are hidden. Each total comes from setting a filter on a binding source
 * and then reading column values from the grid bound to it, so the filter must be set before the
 * rows are read. Single-step buttons fill one label each, while ViewReport reloads both tables and
 * recomputes every label, ending with the net figure.
 */
using System;
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    public partial class NetProfitAnalysisFrm : Form
    {
        /// <summary>
        /// The connection string is read from Form1's DTConText text box, so that form must already
        /// hold it. BranchCmb starts on the main window's branch and is enabled only while that
        /// label is enabled.
        /// </summary>
        private void NetProfitAnalysisFrm_Load(object sender, EventArgs e)
        {
            BranchHeadTblTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;

            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
            BranchCmb.Text = My.MyProject.Forms.MdiMainFrm.branchlbl.Text;
            if (My.MyProject.Forms.MdiMainFrm.branchlbl.Enabled)
            {
                BranchCmb.Enabled = true;
            }
            else
            {
                BranchCmb.Enabled = false;
            }

            // --- View Privilege Profit
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // The braces after this if are not its body. The if only closes an already open
            // connection, and the block below always runs and opens a fresh one for the permission
            // query.
            if (con21.State == ConnectionState.Open)
                con21.Close();
            {
                con21.Open();
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                // Reads PView from the current user's row for this panel. Only the exact text
                // Block hides the panel, so a missing row (View stays null) or any other value
                // leaves it visible.
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Sales Profit'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                string View = null;
                var dr = cmd21.ExecuteReader();
                if (dr.Read())
                    View = dr[0].ToString();
                // cmd21 is replaced by a new command from CreateCommand in each section, so the
                // @PerUserName parameter is added only once per command.
                con21.Close();
                if (View == "Block")
                    profitpnl.Visible = false;
            }
            // --- View Privilege Profit return
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // Same sequence for the Show Sales Return Profit row, controlling rtnpnl.
            if (con21.State == ConnectionState.Open)
                con21.Close();
            {
                con21.Open();
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Sales Return Profit'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                string View = null;
                var dr = cmd21.ExecuteReader();
                if (dr.Read())
                    View = dr[0].ToString();
                con21.Close();
                if (View == "Block")
                    rtnpnl.Visible = false;
            }
            // --- View Privilege income
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open)
                con21.Close();
            {
                con21.Open();
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Incomes'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                string View = null;
                var dr = cmd21.ExecuteReader();
                if (dr.Read())
                    View = dr[0].ToString();
                con21.Close();
                if (View == "Block")
                    incomepnl.Visible = false;
            }
            // --- View Privilege Expense
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            if (con21.State == ConnectionState.Open)
                con21.Close();
            {
                con21.Open();
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Expenses'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                string View = null;
                var dr = cmd21.ExecuteReader();
                if (dr.Read())
                    View = dr[0].ToString();
                con21.Close();
                if (View == "Block")
                    exppnl.Visible = false;
            }
            // --- View Privilege Net Profit
            con21.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            // Last of the five checks. Each check uses its own PVoucher name and hides only its
            // own panel, so the panels are governed independently.
            if (con21.State == ConnectionState.Open)
                con21.Close();
            {
                con21.Open();
                cmd21 = con21.CreateCommand();
                cmd21.CommandType = CommandType.Text;
                cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Show Net Profit'";
                cmd21.Parameters.AddWithValue("@PerUserName", My.MyProject.Forms.MdiMainFrm.UserLBL.Text);
                cmd21.ExecuteNonQuery();
                string View = null;
                var dr = cmd21.ExecuteReader();
                if (dr.Read())
                    View = dr[0].ToString();
                con21.Close();
                if (View == "Block")
                    netprofitpnl.Visible = false;
            }
        }

        private void POSTabBtn_Click(object sender, EventArgs e)
        {
        }

        private void TabPage1_Click(object sender, EventArgs e)
        {
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            // The dates go into the filter as the pickers' displayed Text, not their Value, so the
            // picker format decides what is compared against MDate.
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Sales'" + "and MBranch ='" + BranchCmb.Text + "'";
            string Total = Conversions.ToString(0);
            // Count is the last row index. On an empty result Count is -1, the loop does not run,
            // and the total stays 0.
            int Count = TransactionsTBLDataGridView.RowCount - 1;
            // Column 16 of each row is added with late-bound VB addition, and the running total is
            // kept as text. For example, numeric cells 120 and 80 give "0" → 120 → 200.
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                Total = Conversions.ToString(Operators.AddObject(Total, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            Salestotal.Text = Conversions.ToString(Total);
            // Moves to the second tab, where the rows that produced the total are shown.
            TabControl1.SelectedIndex = 1;
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            // Same summing as Button7, for Cash Memo rows into CashmemoTotal.
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Cash Memo'" + "and MBranch ='" + BranchCmb.Text + "'";
            string Total = Conversions.ToString(0);
            int Count = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                Total = Conversions.ToString(Operators.AddObject(Total, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            CashmemoTotal.Text = Conversions.ToString(Total);
            TabControl1.SelectedIndex = 1;
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            // Same summing for POS rows into POStotal.
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='POS'" + "and MBranch ='" + BranchCmb.Text + "'";
            string Total = Conversions.ToString(0);
            int Count = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                Total = Conversions.ToString(Operators.AddObject(Total, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            POStotal.Text = Conversions.ToString(Total);
            TabControl1.SelectedIndex = 1;
        }

        private void Button12_Click(object sender, EventArgs e)
        {
            // Same summing for Service Register rows into ServiceTotal.
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Service Register'" + "and MBranch ='" + BranchCmb.Text + "'";
            string Total = Conversions.ToString(0);
            int Count = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                Total = Conversions.ToString(Operators.AddObject(Total, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            ServiceTotal.Text = Conversions.ToString(Total);
            TabControl1.SelectedIndex = 1;
        }

        private void Button13_Click(object sender, EventArgs e)
        {
            // Val reads each label's leading number, and text that does not start with one counts
            // as 0. For example, 200 + 0 + 50 + 30 gives 280.
            TotalProfit.Text = Conversions.ToString(Conversion.Val(Salestotal.Text) + Conversion.Val(CashmemoTotal.Text) + Conversion.Val(POStotal.Text) + Conversion.Val(ServiceTotal.Text));
        }

        private void Button14_Click(object sender, EventArgs e)
        {
            // Same summing for Sales Return rows into SalesRtnPro, which the net figure later
            // subtracts.
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Sales Return'" + "and MBranch ='" + BranchCmb.Text + "'";
            string Total = Conversions.ToString(0);
            int Count = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                Total = Conversions.ToString(Operators.AddObject(Total, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            SalesRtnPro.Text = Conversions.ToString(Total);
            TabControl1.SelectedIndex = 1;
        }

        private void Button15_Click(object sender, EventArgs e)
        {
            // Selects Income ledger rows for the branch and dates. Column 7 is summed as debit and
            // column 8 as credit over the same filtered rows.
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedGroup ='Income'" + "and LedBranch ='" + BranchCmb.Text + "'";
            string Debit, Credit;
            string TotalDebit = Conversions.ToString(0);
            int Count = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                TotalDebit = Conversions.ToString(Operators.AddObject(TotalDebit, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
            Debit = TotalDebit;
            string TotalCredit = Conversions.ToString(0);
            int Count1 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo1 = Count1; i <= loopTo1; i++)
                TotalCredit = Conversions.ToString(Operators.AddObject(TotalCredit, LedgerMainTBLDataGridView.Rows[i].Cells[8].Value));
            Credit = TotalCredit;
            // The result is credit minus debit. For example, credits 500 and debits 200 give 300,
            // and more debits than credits give a negative figure.
            IncomeTotal.Text = Conversions.ToString(Conversion.Val(Credit) - Conversion.Val(Debit));
            TabControl1.SelectedIndex = 2;
        }

        private void Button16_Click(object sender, EventArgs e)
        {
            // Same credit-minus-debit netting for the Expenses group. For example, credits 100 and
            // debits 600 give -500.
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedGroup ='Expenses'" + "and LedBranch ='" + BranchCmb.Text + "'";
            string Debit, Credit;
            string TotalDebit = Conversions.ToString(0);
            int Count = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                TotalDebit = Conversions.ToString(Operators.AddObject(TotalDebit, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
            Debit = TotalDebit;
            string TotalCredit = Conversions.ToString(0);
            int Count1 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo1 = Count1; i <= loopTo1; i++)
                TotalCredit = Conversions.ToString(Operators.AddObject(TotalCredit, LedgerMainTBLDataGridView.Rows[i].Cells[8].Value));
            Credit = TotalCredit;
            ExpTotal.Text = Conversions.ToString(Conversion.Val(Credit) - Conversion.Val(Debit));
            TabControl1.SelectedIndex = 2;
        }

        private void Button19_Click(object sender, EventArgs e)
        {
            // Same netting for the Employee group into EmployeeTotal, moving to the third tab.
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedGroup ='Employee'" + "and LedBranch ='" + BranchCmb.Text + "'";
            string Debit, Credit;
            string TotalDebit = Conversions.ToString(0);
            int Count = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count; i <= loopTo; i++)
                TotalDebit = Conversions.ToString(Operators.AddObject(TotalDebit, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
            Debit = TotalDebit;
            string TotalCredit = Conversions.ToString(0);
            int Count1 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo1 = Count1; i <= loopTo1; i++)
                TotalCredit = Conversions.ToString(Operators.AddObject(TotalCredit, LedgerMainTBLDataGridView.Rows[i].Cells[8].Value));
            Credit = TotalCredit;
            EmployeeTotal.Text = Conversions.ToString(Conversion.Val(Credit) - Conversion.Val(Debit));
            TabControl1.SelectedIndex = 2;
        }

        private void Button22_Click(object sender, EventArgs e)
        {
            // Adds the two netted figures as they stand. For example, ExpTotal -500 and
            // EmployeeTotal -300 give -800.
            Exptotalgr.Text = Conversions.ToString(Conversion.Val(ExpTotal.Text) + Conversion.Val(EmployeeTotal.Text));
        }

        private void Button31_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void ViewReport_Click(object sender, EventArgs e)
        {
            // These fills load the rows that every filter on this form works on. The connection
            // string is reset first from Form1.
            TransactionsTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            {
                // The fill query receives each picker's Value converted to text, while the filters
                // below use the pickers' Text.
                TransactionsTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.TransactionsTBL, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
            }
            LedgerMainTBLTableAdapter.Connection.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text;
            {
                LedgerMainTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.LedgerMainTBL, Conversions.ToString(DateTimePicker1.Value), Conversions.ToString(DateTimePicker2.Value));
            }
            // Each filter below replaces the previous one on the same binding source, so every
            // total is read from the grid before the next filter is set. Afterwards the
            // transaction grid shows Sales Return rows and the ledger grid shows Employee rows.
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Sales'" + "and MBranch ='" + BranchCmb.Text + "'";
            string TotalSales = Conversions.ToString(0);
            int Count10 = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo = Count10; i <= loopTo; i++)
                TotalSales = Conversions.ToString(Operators.AddObject(TotalSales, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            Salestotal.Text = Conversions.ToString(TotalSales);
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Cash Memo'" + "and MBranch ='" + BranchCmb.Text + "'";
            string TotalCashMemo = Conversions.ToString(0);
            int Count11 = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo1 = Count11; i <= loopTo1; i++)
                TotalCashMemo = Conversions.ToString(Operators.AddObject(TotalCashMemo, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            CashmemoTotal.Text = Conversions.ToString(TotalCashMemo);
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='POS'" + "and MBranch ='" + BranchCmb.Text + "'";
            string TotalPOS = Conversions.ToString(0);
            int Count12 = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo2 = Count12; i <= loopTo2; i++)
                TotalPOS = Conversions.ToString(Operators.AddObject(TotalPOS, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            POStotal.Text = Conversions.ToString(TotalPOS);
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Service Register'" + "and MBranch ='" + BranchCmb.Text + "'";
            string TotalService = Conversions.ToString(0);
            int Count13 = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo3 = Count13; i <= loopTo3; i++)
                TotalService = Conversions.ToString(Operators.AddObject(TotalService, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            ServiceTotal.Text = Conversions.ToString(TotalService);
            // Computed from the four labels just written, before the sales-return filter, as
            // Button13 does.
            TotalProfit.Text = Conversions.ToString(Conversion.Val(Salestotal.Text) + Conversion.Val(CashmemoTotal.Text) + Conversion.Val(POStotal.Text) + Conversion.Val(ServiceTotal.Text));
            TransactionsTBLBindingSource.Filter = "MDate >= '" + DateTimePicker1.Text + "'" + "and MDate <='" + DateTimePicker2.Text + "'" + "and MVoucherName ='Sales Return'" + "and MBranch ='" + BranchCmb.Text + "'";
            string TotalRtn = Conversions.ToString(0);
            int Count14 = TransactionsTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo4 = Count14; i <= loopTo4; i++)
                TotalRtn = Conversions.ToString(Operators.AddObject(TotalRtn, TransactionsTBLDataGridView.Rows[i].Cells[16].Value));
            SalesRtnPro.Text = Conversions.ToString(TotalRtn);
            // The ledger steps repeat Button15, Button16 and Button19, then Button22, with fresh
            // variables for each group.
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedGroup ='Income'" + "and LedBranch ='" + BranchCmb.Text + "'";
            string TotalDebit = Conversions.ToString(0);
            int Count15 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo5 = Count15; i <= loopTo5; i++)
                TotalDebit = Conversions.ToString(Operators.AddObject(TotalDebit, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
            string Debit = TotalDebit;
            string TotalCredit = Conversions.ToString(0);
            int Count16 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo6 = Count16; i <= loopTo6; i++)
                TotalCredit = Conversions.ToString(Operators.AddObject(TotalCredit, LedgerMainTBLDataGridView.Rows[i].Cells[8].Value));
            string Credit = TotalCredit;
            IncomeTotal.Text = Conversions.ToString(Conversion.Val(Credit) - Conversion.Val(Debit));
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedGroup ='Expenses'" + "and LedBranch ='" + BranchCmb.Text + "'";
            string TotalDebit1 = Conversions.ToString(0);
            int Count17 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo7 = Count17; i <= loopTo7; i++)
                TotalDebit1 = Conversions.ToString(Operators.AddObject(TotalDebit1, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
            string Debit1 = TotalDebit1;
            string TotalCredit1 = Conversions.ToString(0);
            int Count18 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo8 = Count18; i <= loopTo8; i++)
                TotalCredit1 = Conversions.ToString(Operators.AddObject(TotalCredit1, LedgerMainTBLDataGridView.Rows[i].Cells[8].Value));
            string Credit1 = TotalCredit1;
            ExpTotal.Text = Conversions.ToString(Conversion.Val(Credit1) - Conversion.Val(Debit1));
            LedgerMainTBLBindingSource.Filter = "LedDate >= '" + DateTimePicker1.Text + "'" + "and LedDate <='" + DateTimePicker2.Text + "'" + "and LedGroup ='Employee'" + "and LedBranch ='" + BranchCmb.Text + "'";
            string TotalDebit2 = Conversions.ToString(0);
            int Count19 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo9 = Count19; i <= loopTo9; i++)
                TotalDebit2 = Conversions.ToString(Operators.AddObject(TotalDebit2, LedgerMainTBLDataGridView.Rows[i].Cells[7].Value));
            string Debit2 = TotalDebit2;
            string TotalCredit2 = Conversions.ToString(0);
            int Count20 = LedgerMainTBLDataGridView.RowCount - 1;
            for (int i = 0, loopTo10 = Count20; i <= loopTo10; i++)
                TotalCredit2 = Conversions.ToString(Operators.AddObject(TotalCredit2, LedgerMainTBLDataGridView.Rows[i].Cells[8].Value));
            string Credit2 = TotalCredit2;
            EmployeeTotal.Text = Conversions.ToString(Conversion.Val(Credit2) - Conversion.Val(Debit2));
            Exptotalgr.Text = Conversions.ToString(Conversion.Val(ExpTotal.Text) + Conversion.Val(EmployeeTotal.Text));
            // Net = TotalProfit − SalesRtnPro + IncomeTotal + Exptotalgr, with the ledger figures
            // already signed as credit minus debit. For example, 1000 − 100 + 300 + (−800) gives
            // 400. Labels inside hidden panels are still filled and used.
            NetProTot.Text = Conversions.ToString(Conversion.Val(TotalProfit.Text) - Conversion.Val(SalesRtnPro.Text) + Conversion.Val(IncomeTotal.Text) + Conversion.Val(Exptotalgr.Text));
        }

        private void NetProfitAnalysisFrm_Activated(object sender, EventArgs e)
        {
            // Runs on every activation, so the shape is stretched over the form's current size
            // from its top-left corner.
            RectangleShape2.Width = Width;
            RectangleShape2.Height = Height;
            RectangleShape2.Left = 0;
            RectangleShape2.Top = 0;
        }

        private void Button29_Click(object sender, EventArgs e)
        {
            // Returns to the first tab.
            TabControl1.SelectedIndex = 0;
        }

        private void Panel1_Paint(object sender, PaintEventArgs e)
        {
        }

        private void Timer1_Tick(object sender, EventArgs e)
        {
            try
            {
                // Filters the main window's permission grid to the current user's Net Profit
                // Analysis row. The form closes when the third cell of the current row is exactly
                // Block; the comparison is binary, so case matters.
                My.MyProject.Forms.MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + My.MyProject.Forms.MdiMainFrm.UserLBL.Text + "'" + "and PVoucher ='Net Profit Analysis'";
                if (Operators.ConditionalCompareObjectEqual(My.MyProject.Forms.MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells[2].Value, "Block", false))
                    this.Close();
                // Disabling the timer after the first tick makes this a one-time check, whether or
                // not the form closes.
                Timer1.Enabled = false;
            }
            catch (Exception)
            {
                // If the grid has no current row, reading its cells throws. The form then stays
                // open with the timer stopped.
                Timer1.Enabled = false;
            }
        }

        private void FillByDateRangeToolStripButton_Click(object sender, EventArgs e)
        {
            try
            {
                // Takes the range from the tool strip text boxes. Unlike ViewReport, it leaves the
                // connection string and the filters as they are, and any error is shown in a
                // message box.
                TransactionsTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.TransactionsTBL, MDateToolStripTextBox.Text, MDate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        private void FillByDateRangeToolStripButton1_Click(object sender, EventArgs e)
        {
            try
            {
                // Ledger counterpart of the fill above, using the LedDate text boxes.
                LedgerMainTBLTableAdapter.FillByDateRange(DordaFenDBDataSet.LedgerMainTBL, LedDateToolStripTextBox.Text, LedDate2ToolStripTextBox.Text);
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }
    }
}
