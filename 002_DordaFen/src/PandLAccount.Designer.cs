using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;

namespace DordaFen
{
public partial class PandL : System.Windows.Forms.Form
{
    private void Drbtn_Click(object sender, System.EventArgs e)
    {
        if (!AllCheck.Checked)
        {
            {
                var withBlock = con250;
                string wherecon = BranchCombo.Text;
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + StartDate.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) + "' And '" + EndDate.Value.ToString("yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture) + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd250 = withBlock.CreateCommand();
                cmd250.CommandType = System.Data.CommandType.Text;
                cmd250.CommandText = srt4;
                cmd250.Parameters.AddWithValue("@Branch", wherecon);
                cmd250.ExecuteNonQuery();
                withBlock.Close();
            }

            {
                var withBlock = con250o;
                string wherecon = BranchCombo.Text;
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + OpeningDt.Value.ToString("MM/dd/yyyy") + "' And '" + OneDayBefore.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd250o = withBlock.CreateCommand();
                cmd250o.CommandType = System.Data.CommandType.Text;
                cmd250o.CommandText = srt4;
                cmd250o.Parameters.AddWithValue("@Branch", wherecon);
                cmd250o.ExecuteNonQuery();
                withBlock.Close();
            }
        }
        else
        {
            {
                var withBlock = con250;
                string wherecon = "All Branches";
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + wherecon + "' and LedDate between '" + StartDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd250 = withBlock.CreateCommand();
                cmd250.CommandType = System.Data.CommandType.Text;
                cmd250.CommandText = srt4;
                cmd250.ExecuteNonQuery();
                withBlock.Close();
            }

            {
                var withBlock = con250o;
                string wherecon = "All Branches";
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + wherecon + "' and LedDate between '" + OpeningDt.Value.ToString("MM/dd/yyyy") + "' And '" + OneDayBefore.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd250o = withBlock.CreateCommand();
                cmd250o.CommandType = System.Data.CommandType.Text;
                cmd250o.CommandText = srt4;
                cmd250o.ExecuteNonQuery();
                withBlock.Close();
            }
        }

        {
            var withBlock = con251;
            withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if ((withBlock.State == System.Data.ConnectionState.Open))
                withBlock.Close();
            withBlock.Open();
            cmd251 = withBlock.CreateCommand();
            cmd251.CommandType = System.Data.CommandType.Text;
            cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;";
            cmd251.ExecuteNonQuery();
            withBlock.Close();
        }

        {
            var withBlock = con251o;
            withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if ((withBlock.State == System.Data.ConnectionState.Open))
                withBlock.Close();
            withBlock.Open();
            cmd251o = withBlock.CreateCommand();
            cmd251o.CommandType = System.Data.CommandType.Text;
            cmd251o.CommandText = "Update LedgerHeadTbl SET PreviousPeriodDR = '0' Where PreviousPeriodDR Is NULL;";
            cmd251o.ExecuteNonQuery();
            withBlock.Close();
        }

        CrBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    private void CrBtn_Click(object sender, System.EventArgs e)
    {
        if (!AllCheck.Checked)
        {
            {
                var withBlock = con252;
                string wherecon = BranchCombo.Text;
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + StartDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd252 = withBlock.CreateCommand();
                cmd252.CommandType = System.Data.CommandType.Text;
                cmd252.CommandText = srt4;
                cmd252.Parameters.AddWithValue("@Branch", wherecon);
                cmd252.ExecuteNonQuery();
                withBlock.Close();
            }

            {
                var withBlock = con252o;
                string wherecon = BranchCombo.Text;
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" + OpeningDt.Value.ToString("MM/dd/yyyy") + "' And '" + OneDayBefore.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd252o = withBlock.CreateCommand();
                cmd252o.CommandType = System.Data.CommandType.Text;
                cmd252o.CommandText = srt4;
                cmd252o.Parameters.AddWithValue("@Branch", wherecon);
                cmd252o.ExecuteNonQuery();
                withBlock.Close();
            }
        }
        else
        {
            {
                var withBlock = con252;
                string wherecon = "All Branches";
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + wherecon + "' and LedDate between '" + StartDate.Value.ToString("MM/dd/yyyy") + "' And '" + EndDate.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd252 = withBlock.CreateCommand();
                cmd252.CommandType = System.Data.CommandType.Text;
                cmd252.CommandText = srt4;
                cmd252.ExecuteNonQuery();
                withBlock.Close();
            }

            {
                var withBlock = con252o;
                string wherecon = "All Branches";
                string srt = " BEGIN";
                string srt1 = " UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" + wherecon + "' and LedDate between '" + OpeningDt.Value.ToString("MM/dd/yyyy") + "' And '" + OneDayBefore.Value.ToString("MM/dd/yyyy") + "');";
                string srt2 = " SET @Counter = @Counter +1";
                string srt3 = " END";
                string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
                withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if ((withBlock.State == System.Data.ConnectionState.Open))
                    withBlock.Close();
                withBlock.Open();
                cmd252o = withBlock.CreateCommand();
                cmd252o.CommandType = System.Data.CommandType.Text;
                cmd252o.CommandText = srt4;
                cmd252o.ExecuteNonQuery();
                withBlock.Close();
            }
        }

        {
            var withBlock = con253;
            withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if ((withBlock.State == System.Data.ConnectionState.Open))
                withBlock.Close();
            withBlock.Open();
            cmd253 = withBlock.CreateCommand();
            cmd253.CommandType = System.Data.CommandType.Text;
            cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;";
            cmd253.ExecuteNonQuery();
            withBlock.Close();
        }

        {
            var withBlock = con253o;
            withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if ((withBlock.State == System.Data.ConnectionState.Open))
                withBlock.Close();
            withBlock.Open();
            cmd253o = withBlock.CreateCommand();
            cmd253o.CommandType = System.Data.CommandType.Text;
            cmd253o.CommandText = "Update LedgerHeadTbl SET PreviousPeriodCR = '0' Where PreviousPeriodCR Is NULL;";
            cmd253o.ExecuteNonQuery();
            withBlock.Close();
        }

        CalculateBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    private void CalculateBtn_Click(object sender, System.EventArgs e)
    {
        {
            var withBlock = con254;
            string srt = " BEGIN";
            string srt1 = " UPDATE LedgerHeadTbl SET LedStatementBalance = (TotalDebit - TotalCredit);";
            string srt2 = " SET @Counter = @Counter +1";
            string srt3 = " END";
            string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
            withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if ((withBlock.State == System.Data.ConnectionState.Open))
                withBlock.Close();
            withBlock.Open();
            cmd254 = withBlock.CreateCommand();
            cmd254.CommandType = System.Data.CommandType.Text;
            cmd254.CommandText = srt4;
            cmd254.ExecuteNonQuery();
            withBlock.Close();
        }

        {
            var withBlock = con254o;
            string srt = " BEGIN";
            string srt1 = " UPDATE LedgerHeadTbl SET PreviousPeriodTotal = (PreviousPeriodDR - PreviousPeriodCR);";
            string srt2 = " SET @Counter = @Counter +1";
            string srt3 = " END";
            string srt4 = "DECLARE @Counter INT\r\nDECLARE @Qty INT = 50\r\nSET @Counter = 1\r\nWHILE @Counter <= @Qty" + srt + srt1 + srt2 + srt3;
            withBlock.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if ((withBlock.State == System.Data.ConnectionState.Open))
                withBlock.Close();
            withBlock.Open();
            cmd254o = withBlock.CreateCommand();
            cmd254o.CommandType = System.Data.CommandType.Text;
            cmd254o.CommandText = srt4;
            cmd254o.ExecuteNonQuery();
            withBlock.Close();
        }

        LedgerHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
        LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl);
        AddOpeningStock_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    private void AddOpeningStock_Click(object sender, System.EventArgs e)
    {
        if (Strings.Len(OPeningStockTxt.Text) != 0)
        {
            TradingAccountBindingSource.AddNew();
            TradingAccountDataGridView.CurrentRow.Cells[0].Value = "Opening Stock";
            TradingAccountDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(OPeningStockTxt.Text);
        }

        SalesBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    private void SalesBtn_Click(object sender, System.EventArgs e)
    {
        LedgerHeadTblBindingSource.Filter = "LedName = 'Sales'";
        SalesTxt.Text = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value);
        SalesTxt.Text = SalesTxt.Text.Replace("-", "");
        LedgerHeadTblBindingSource.Filter = "LedName = 'Sales Return'";
        SalesRtnTxt.Text = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value);
        SalesRtnTxt.Text = SalesRtnTxt.Text.Replace("-", "");
        TextBox1.Text = Conversions.ToString(Conversion.Val(SalesTxt.Text) - Conversion.Val(SalesRtnTxt.Text));
        LedgerHeadTblBindingSource.Filter = "LedName = 'Purchase'";
        PurchaseTxt.Text = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value);
        PurchaseTxt.Text = PurchaseTxt.Text.Replace("-", "");
        LedgerHeadTblBindingSource.Filter = "LedName = 'Purchase Return'";
        purchaseRtnTxt.Text = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value);
        purchaseRtnTxt.Text = purchaseRtnTxt.Text.Replace("-", "");
        NetPurchaseTxt.Text = Conversions.ToString(Conversion.Val(PurchaseTxt.Text) - Conversion.Val(purchaseRtnTxt.Text));
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "      Purchase";
        TradingAccountDataGridView.CurrentRow.Cells[1].Value = Conversion.Val(PurchaseTxt.Text);
        TradingAccountDataGridView.CurrentRow.Cells[3].Value = "      Sales";
        TradingAccountDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(SalesTxt.Text);
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "      Purchase Return";
        TradingAccountDataGridView.CurrentRow.Cells[1].Value = Conversion.Val(purchaseRtnTxt.Text);
        TradingAccountDataGridView.CurrentRow.Cells[3].Value = "      Sales Return";
        TradingAccountDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(SalesRtnTxt.Text);
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "Net Purchase";
        TradingAccountDataGridView.CurrentRow.Cells[1].Value = Conversion.Val(NetPurchaseTxt.Text);
        TradingAccountDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(NetPurchaseTxt.Text);
        TradingAccountDataGridView.CurrentRow.Cells[3].Value = "Net Sales";
        TradingAccountDataGridView.CurrentRow.Cells[4].Value = Conversion.Val(TextBox1.Text);
        TradingAccountDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(TextBox1.Text);
        DirectIncomeBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    private void DirectIncomeBtn_Click(object sender, System.EventArgs e)
    {
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Income'and LedLedgerType <>'Sales'and LedLedgerType <>'Purchase Return'";
        string direct = Conversions.ToString(0);
        int i;
        var loopTo = LedgerHeadTblDataGridView.RowCount - 1;
        for (i = 0; i <= loopTo; i++)
            direct = Conversions.ToString(Operators.AddObject(direct, LedgerHeadTblDataGridView.Rows[i].Cells[5].Value));
        DirectIncomeTxt.Text = direct;
        DirectIncomeTxt.Text = DirectIncomeTxt.Text.Replace("-", "");
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[3].Value = "";
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[3].Value = "Direct Incomes";
        TradingAccountDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(DirectIncomeTxt.Text);
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[3].Value = "Clossing Stock";
        TradingAccountDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(ClossingStockTxt.Text);
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "Direct Expenses";
        directexpcalc_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }

    private void directexpcalc_Click(object sender, System.EventArgs e)
    {
        LedgerHeadTblBindingSource.Filter = "LedgerUnder = 'Direct Expenses'and LedLedgerType <>'Purchase'and LedLedgerType <>'Sales Return'";
        AccountGroupHeadBindingSource.Filter = "GrupUnder = 'Direct Expenses'";
        string direct = Conversions.ToString(0);
        int i;
        var loopTo = LedgerHeadTblDataGridView.RowCount - 1;
        for (i = 0; i <= loopTo; i++)
            direct = Conversions.ToString(Operators.AddObject(direct, LedgerHeadTblDataGridView.Rows[i].Cells[5].Value));
        TotalDirectExp.Text = direct;
        int cnt = AccountGroupHeadDataGridView.RowCount + 1;
        AccountGroupHeadBindingSource.MoveFirst();
        var loopTo1 = (int)Conversion.Val(cnt);
        for (int i1 = 1; i1 < loopTo1; i1++)
        {
            LedgerHeadTblBindingSource.Filter = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject(Operators.ConcatenateObject("LedLedgerType = '", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "'and LedLedgerType <>'"), "Purchase"), "'and LedLedgerType <>'"), "Sales Return"), "'"));
            string groupSum = Conversions.ToString(0);
            var loopTo2 = LedgerHeadTblDataGridView.RowCount - 1;
            for (int i2 = 0; i2 <= loopTo2; i2++)
                groupSum = Conversions.ToString(Operators.AddObject(groupSum, LedgerHeadTblDataGridView.Rows[i2].Cells[5].Value));
            tempanstxtt.Text = groupSum;
            string amtFormat;
            amtFormat = "{0:" + DordaFen.My.MyProject.Forms.MdiMainFrm.ComDesimalPlsTextBox.Text + "}";
            tempanstxtt.Text = string.Format(amtFormat, Conversions.ToDouble(tempanstxtt.Text));
            tempanstxtt.Text = tempanstxtt.Text.Replace(",", string.Empty);
            tempanstxtt.Text = tempanstxtt.Text.Replace("-", "");
            if (Conversion.Val(tempanstxtt.Text) != 0d)
            {
                TradingAccountBindingSource.AddNew();
                TradingAccountDataGridView.CurrentRow.Cells[0].Value = Operators.AddObject(Operators.AddObject(Operators.AddObject(Operators.AddObject("      ", AccountGroupHeadDataGridView.CurrentRow.Cells[0].Value), "  ["), tempanstxtt.Text), "]");
            }

            var loopTo3 = (int)Conversion.Val(LedgerHeadTblDataGridView.RowCount + 1);
            LedgerHeadTblBindingSource.MoveFirst();
            for (int i2 = 1; i2 < loopTo3; i2++)
            {
                if (Operators.ConditionalCompareObjectNotEqual(LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value, "0", false))
                {
                    TradingAccountBindingSource.AddNew();
                    TradingAccountDataGridView.CurrentRow.Cells[0].Value = Operators.AddObject("            ", LedgerHeadTblDataGridView.CurrentRow.Cells[2].Value);
                    string drby1 = Conversions.ToString(LedgerHeadTblDataGridView.CurrentRow.Cells[5].Value);
                    drby1 = drby1.Replace("-", "");
                    TradingAccountDataGridView.CurrentRow.Cells[1].Value = drby1;
                }

                LedgerHeadTblBindingSource.MoveNext();
            }

            AccountGroupHeadBindingSource.MoveNext();
        }

        AccountGroupHeadBindingSource.MoveFirst();
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "Total Direct Expenses";
        TradingAccountDataGridView.CurrentRow.Cells[1].Value = Conversion.Val(TotalDirectExp.Text);
        TradingAccountDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(TotalDirectExp.Text);
        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "";
        direct = Conversions.ToString(0);
        var loopTo4 = TradingAccountDataGridView.RowCount - 1;
        for (i = 0; i <= loopTo4; i++)
            direct = Conversions.ToString(Operators.AddObject(direct, TradingAccountDataGridView.Rows[i].Cells[2].Value));
        drtotal.Text = direct;
        string cdtwo = Conversions.ToString(0);
        var loopTo5 = TradingAccountDataGridView.RowCount - 1;
        for (i = 0; i <= loopTo5; i++)
            cdtwo = Conversions.ToString(Operators.AddObject(cdtwo, TradingAccountDataGridView.Rows[i].Cells[5].Value));
        crtotal.Text = cdtwo;
        baltoal.Text = Conversions.ToString(Conversion.Val(crtotal.Text) - Conversion.Val(drtotal.Text));
        string drby = Conversions.ToString(Conversion.Val(baltoal.Text));
        string crby = Conversions.ToString(Conversion.Val(baltoal.Text));
        string part1 = Strings.Left(drby, 1);
        if (Operators.CompareString(part1, "-", false) == 0)
        {
            string vru = crby;
            string str = Strings.Replace(vru, "-", "", 1, -1, Microsoft.VisualBasic.CompareMethod.Binary);
            crby = str;
            TradingAccountBindingSource.AddNew();
            TradingAccountDataGridView.CurrentRow.Cells[3].Value = "Gross Loss C/O";
            TradingAccountDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(crby);
            PandLAccountBindingSource.AddNew();
            PandLAccountDataGridView.CurrentRow.Cells[0].Value = "Gross Loss C/F";
            PandLAccountDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(crby);
        }
        else
        {
            TradingAccountBindingSource.AddNew();
            TradingAccountDataGridView.CurrentRow.Cells[0].Value = "Gross Profit C/O";
            TradingAccountDataGridView.CurrentRow.Cells[2].Value = Conversion.Val(baltoal.Text);
            PandLAccountBindingSource.AddNew();
            PandLAccountDataGridView.CurrentRow.Cells[3].Value = "Gross Profit C/F";
            PandLAccountDataGridView.CurrentRow.Cells[5].Value = Conversion.Val(baltoal.Text);
        }

        TradingAccountBindingSource.AddNew();
        TradingAccountDataGridView.CurrentRow.Cells[0].Value = "";
        string CCs = Conversions.ToString(0);
        var loopTo6 = TradingAccountDataGridView.RowCount - 1;
        for (i = 0; i <= loopTo6; i++)
            CCs = Conversions.ToString(Operators.AddObject(CCs, TradingAccountDataGridView.Rows[i].Cells[2].Value));
        string DDs = CCs;
        string DDd = Conversions.ToString(0);
        var loopTo7 = TradingAccountDataGridView.RowCount - 1;
        for (i = 0; i <= loopTo7; i++)
            DDd = Conversions.ToString(Operators.AddObject(DDd, TradingAccountDataGridView.Rows[i].Cells[5].Value));
        string DDc = DDd;
        TradingAccountDataGridView.CurrentRow.Cells[2].Value = DDs;
        TradingAccountDataGridView.CurrentRow.Cells[5].Value = DDc;
        IndirectIncomeBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
    }
}
}
