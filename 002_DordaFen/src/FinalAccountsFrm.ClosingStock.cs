/*
 * Computes the closing stock figures on the final-accounts form and recalculates ledger totals in
 * the database. ClosingStkBtn_Click runs one SUM(MTotalCost) query per voucher type against
 * TransactionsTBL, shows each sum in its own text box, then combines the inward and outward boxes
 * into a closing figure before passing control to the report handler chosen by the radio buttons.
 * DRBtn_Click, CrBTN_Click and BalBtn_Click form a fixed chain: debit totals, then credit totals,
 * then statement balances, then OKBtn_Click. Each step sets up its own connection field (con, or
 * con250 to con254) and builds a new command before it runs. AllCheck switches every query between
 * one branch and all branches, and CarryCheck chooses StartDate or OldDate as the start of the
 * ledger range. The two menu handlers open template import and copy forms and then close this
 * form.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Data;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using System.Data.SqlClient;


namespace DordaFen
{
    public partial class FinalAccountsFrm : System.Windows.Forms.Form
    {
        
        /// <summary>
        /// Runs twelve aggregate queries, one after another, on the shared connection con. Each
        /// block follows the same pattern: reopen con, build a fresh cmd, choose the SQL by
        /// AllCheck, read the single SUM cell, close con, and write the number to one text box. The
        /// final three lines read those text boxes back rather than the local strings, so every box
        /// must be filled before the totals are computed.
        /// </summary>
        private void ClosingStkBtn_Click(object sender, EventArgs e)
        {
            // Closing first means Open below always starts from a closed connection, even if an
            // earlier handler left con open.
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            // A new command starts with an empty parameter list, so @Branch is added exactly once
            // for this query.
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            // @Branch is bound in both branches of the choice below, but only the single-branch
            // SQL refers to it.
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Unchecked AllCheck limits the sum to MBranch = the combo's text; checked drops the
            // branch filter entirely. The date bounds are written into the SQL as quoted
            // MM/dd/yyyy literals, and BETWEEN includes both the OldDate and EndDate days. Sales
            // rows count only when MProcessStatus is 'Non Imported'.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            // Stays null if the reader returns no row, and Val then treats it as 0.
            string Result = default;
            SqlDataReader reader = cmd.ExecuteReader();
            // SUM over zero matching rows yields one row holding DBNull, whose ToString is an
            // empty string, so Result becomes "" rather than a number.
            if (reader.Read())
                Result = reader[0].ToString();

            con.Close();
            // Conversion.Val turns the text into a double and gives 0 for an empty or null string.
            // For example, a DBNull sum shows as "0", and "1250.5" shows as 1250.5.
            SalesAmtTxt.Text = Conversions.ToString(Conversion.Val(Result));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Sales returns are not filtered on MProcessStatus, unlike the sales query above.
            // Every row of this type in the range and branch is included.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Sales Return' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Sales Return' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string Res = default;
            SqlDataReader reader1 = cmd.ExecuteReader();
            if (reader1.Read())
                Res = reader1[0].ToString();

            con.Close();
            SalesRtnTxt.Text = Conversions.ToString(Conversion.Val(Res));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Purchases are summed without an MProcessStatus filter. The result becomes one of the
            // inward terms of the closing-stock total.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Purchase' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string Ress = default;
            SqlDataReader reader2 = cmd.ExecuteReader();
            if (reader2.Read())
                Ress = reader2[0].ToString();

            con.Close();
            PurchaseTot.Text = Conversions.ToString(Conversion.Val(Ress));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Opening Stock vouchers dated inside the OldDate to EndDate range are summed here as
            // another inward term.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Opening Stock' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Opening Stock' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string Ressu = default;
            SqlDataReader reader3 = cmd.ExecuteReader();
            if (reader3.Read())
                Ressu = reader3[0].ToString();

            con.Close();
            OpeningStkTxt.Text = Conversions.ToString(Conversion.Val(Ressu));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Stock Adjustment IN rows add to the inward total, and Stock Adjustment OUT rows
            // further down add to the outward total.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Stock Adjustment IN' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment IN' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string Resul4 = default;
            SqlDataReader reader4 = cmd.ExecuteReader();
            if (reader4.Read())
                Resul4 = reader4[0].ToString();

            con.Close();
            StockInTxt.Text = Conversions.ToString(Conversion.Val(Resul4));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Purchase returns count as outward stock in the total near the end of the method.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Purchase Return' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Purchase Return' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string Resul5 = default;
            SqlDataReader reader5 = cmd.ExecuteReader();
            if (reader5.Read())
                Resul5 = reader5[0].ToString();

            con.Close();
            PurchasertnTxt.Text = Conversions.ToString(Conversion.Val(Resul5));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Stock Adjustment OUT has no process-status filter and feeds StockOutTxt.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Stock Adjustment OUT' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Stock Adjustment OUT' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string resu56 = default;
            SqlDataReader reader56 = cmd.ExecuteReader();
            if (reader56.Read())
                resu56 = reader56[0].ToString();

            con.Close();
            StockOutTxt.Text = Conversions.ToString(Conversion.Val(resu56));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Receipt Notes, like Sales, Job Card and Delivery Note, are counted only while
            // MProcessStatus is 'Non Imported'. This sum is an inward term.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Receipt Note' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string resu57 = default;
            SqlDataReader reader57 = cmd.ExecuteReader();
            if (reader57.Read())
                resu57 = reader57[0].ToString();

            con.Close();
            ReceiptNotes.Text = Conversions.ToString(Conversion.Val(resu57));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // The Job Card sum is an outward term, limited to 'Non Imported' rows.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Job Card' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string resu58 = default;
            SqlDataReader reader58 = cmd.ExecuteReader();
            if (reader58.Read())
                resu58 = reader58[0].ToString();

            con.Close();
            JobCardsTxt.Text = Conversions.ToString(Conversion.Val(resu58));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // The Delivery Note sum is an outward term, limited to 'Non Imported' rows.
            if (!AllCheck.Checked)
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MBranch = @Branch" + " and MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            else
            {
                cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MVoucherType = 'Delivery Note' and MProcessStatus = 'Non Imported' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            }

            cmd.ExecuteNonQuery();
            string resu59 = default;
            SqlDataReader reader59 = cmd.ExecuteReader();
            if (reader59.Read())
                resu59 = reader59[0].ToString();

            con.Close();
            DeliveryNoteTxt.Text = Conversions.ToString(Conversion.Val(resu59));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // Inward transfers are Stock Transfer rows whose destination is the selected branch
            // and whose origin is a different branch. This query has no AllCheck variant, so it
            // always filters on the combo's branch. The MTransactionBranch <> @Branch test leaves
            // out transfers within the same branch.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch = @Branch" + " and MTransactionBranch <> @Branch" + " and MVoucherType = 'Stock Transfer' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            cmd.ExecuteNonQuery();
            string resu50 = default;
            SqlDataReader reader50 = cmd.ExecuteReader();
            if (reader50.Read())
                resu50 = reader50[0].ToString();

            con.Close();
            StockTransferInTxt.Text = Conversions.ToString(Conversion.Val(resu50));
            if (con.State == ConnectionState.Open)
                con.Close();
            con.Open();
            cmd = con.CreateCommand();
            cmd.CommandType = CommandType.Text;
            cmd.Parameters.AddWithValue("@Branch", BranchCombo.Text);
            // This query mirrors the inward transfer query: rows that leave the selected branch
            // for another one. It also ignores AllCheck.
            cmd.CommandText = "SELECT SUM(MTotalCost) FROM TransactionsTBL WHERE MDestinationBranch <> @Branch" + " and MTransactionBranch = @Branch" + " and MVoucherType = 'Stock Transfer' and MDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + "";
            cmd.ExecuteNonQuery();
            string resu51 = default;
            SqlDataReader reader51 = cmd.ExecuteReader();
            if (reader51.Read())
                resu51 = reader51[0].ToString();

            con.Close();
            StoTranOutTxt.Text = Conversions.ToString(Conversion.Val(resu51));
            // The inward total adds six boxes: purchases, sales returns, opening stock, stock
            // adjustments in, receipt notes and transfers in. For example, 1000 + 50 + 500 + 0 +
            // 200 + 100 gives 1850.
            TotStkinVal.Text = Conversions.ToString(Conversion.Val(PurchaseTot.Text) + Conversion.Val(SalesRtnTxt.Text) + Conversion.Val(OpeningStkTxt.Text) + Conversion.Val(StockInTxt.Text) + Conversion.Val(ReceiptNotes.Text) + Conversion.Val(StockTransferInTxt.Text));
            // The outward total adds six boxes: sales, purchase returns, stock adjustments out,
            // job cards, delivery notes and transfers out. For example, 700 + 30 + 20 + 0 + 100 +
            // 50 gives 900.
            TotStockoutVal.Text = Conversions.ToString(Conversion.Val(SalesAmtTxt.Text) + Conversion.Val(PurchasertnTxt.Text) + Conversion.Val(StockOutTxt.Text) + Conversion.Val(JobCardsTxt.Text) + Conversion.Val(DeliveryNoteTxt.Text) + Conversion.Val(StoTranOutTxt.Text));
            // Closing stock value is inward minus outward. With the figures above, 1850 − 900 =
            // 950. A negative result is shown as is.
            StkValTot.Text = Conversions.ToString(Conversion.Val(TotStkinVal.Text) - Conversion.Val(TotStockoutVal.Text));
            // ClosingStk is copied from StkValTot before the report dispatch below, so the handler
            // that runs next sees the new closing figure.
            ClosingStk.Text = StkValTot.Text;
            // The three radio-button checks are independent ifs, and each one forwards the
            // original sender and event args to the handler for that choice.
            if (RadioButton1.Checked)
                TBBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (RadioButton2.Checked)
                PLBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
            if (RadioButton3.Checked)
                Bsheet_Click(RuntimeHelpers.GetObjectValue(sender), e);

        }

        /// <summary>
        /// Shows the template import form as an MDI child of the main form, then closes this form.
        /// </summary>
        private void ImportTemplatesFromFileToolStripMenuItem_Click(object sender, EventArgs e)
        {
            // The MDI parent is set before Show so the import form opens inside the main window.
            My.MyProject.Forms.TemplateImportFrm.MdiParent = (Form)My.MyProject.Forms.MdiMainFrm;
            My.MyProject.Forms.TemplateImportFrm.Show();
            // linkhead is set after Show, on the form instance that is already displayed.
            My.MyProject.Forms.TemplateImportFrm.linkhead.Text = "AccReport";
            // This form closes right away; the import form stays open without waiting for it.
            Close();
        }
        
        /// <summary>
        /// Passes the current template name to the copy form and shows that form modally.
        /// </summary>
        private void CopyTemplateToolStripMenuItem_Click(object sender, EventArgs e)
        {
            My.MyProject.Forms.TemplateCopyFrm.TittleHead.Text = "Copy Accounts Report Templates";
            My.MyProject.Forms.TemplateCopyFrm.PrecentName.Text = TemplateCmb.Text;
            // ShowDialog blocks until the copy form closes. Only then does the Close below run, so
            // this form stays open while the user copies.
            My.MyProject.Forms.TemplateCopyFrm.ShowDialog();
            Close();
        }
        
        /// <summary>
        /// Recomputes TotalDebit for every LedgerHeadTbl row, then calls CrBTN_Click. That starts
        /// the credit, balance and OK chain, so clicking this button refreshes all three ledger
        /// figures in order.
        /// </summary>
        private void DRBtn_Click(object sender, EventArgs e)
        {
            // Without carry-forward, the ledger range starts at StartDate; the CarryCheck block
            // below uses OldDate instead. The two ifs test opposite states, so exactly one of them
            // runs.
            if (!CarryCheck.Checked)
            {
                if (!AllCheck.Checked)
                {
                    // The branch name is bound later as the @Branch parameter, not written into
                    // the SQL text.
                    string Extra7 = BranchCombo.Text;
                    string Extra6 = " BEGIN";
                    // The UPDATE has no WHERE clause, so every LedgerHeadTbl row gets a new
                    // TotalDebit. The value is a correlated SUM(LedDr) over LedgerMainTBL rows
                    // matched by LedLedgerName = LedName, in the branch and date range. A head
                    // with no matching rows gets NULL, which the zero-fill step further down
                    // replaces.
                    string Extra5 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch" + " and LedDate between " + "'" + StartDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra4 = " SET @Counter = @Counter +1";
                    string Extra3 = " END";
                    // This builds a T-SQL batch that declares @Counter and @Qty = 50 and wraps the
                    // UPDATE in a WHILE loop. The same statement therefore runs 50 times in one
                    // ExecuteNonQuery call.
                    string Extra2 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra6 + Extra5 + Extra4 + Extra3;
                    // The connection string is rebuilt on every click from the text shown on
                    // Form1, with Persist Security Info appended.
                    con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con250.State == ConnectionState.Open)
                        con250.Close();
                    con250.Open();
                    cmd250 = con250.CreateCommand();
                    cmd250.CommandType = CommandType.Text;
                    cmd250.CommandText = Extra2;
                    // @Branch is added only in this single-branch path, because the all-branches
                    // SQL does not use it.
                    cmd250.Parameters.AddWithValue("@Branch", Extra7);
                    cmd250.ExecuteNonQuery();
                    con250.Close();
                }
                else
                {
                    // In the all-branches path, ledger rows are included whenever LedBranch is
                    // anything other than the literal 'All Branches'.
                    string Extra14 = "All Branches";
                    string Extra13 = " BEGIN";
                    // The same per-head debit SUM as the single-branch case, but the branch test
                    // becomes LedBranch <> 'All Branches'. This sums across every real branch over
                    // StartDate to EndDate.
                    string Extra12 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> " + "'" + Extra14 + "'" + " and LedDate between " + "'" + StartDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra11 = " SET @Counter = @Counter +1";
                    string Extra10 = " END";
                    string Extra9 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra13 + Extra12 + Extra11 + Extra10;
                    con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con250.State == ConnectionState.Open)
                        con250.Close();
                    con250.Open();
                    cmd250 = con250.CreateCommand();
                    cmd250.CommandType = CommandType.Text;
                    cmd250.CommandText = Extra9;
                    cmd250.ExecuteNonQuery();
                    con250.Close();
                }
                // All Branches 
                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                // A separate connection, con251, runs the follow-up statement after the sum update
                // has finished on con250.
                if (con251.State == ConnectionState.Open)
                    con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                // This must run after the sum update. Heads with no ledger rows in range got NULL
                // from SUM, and leaving NULL would make the balance step's TotalDebit -
                // TotalCredit NULL too. For example, a head with credits of 200 and no debits ends
                // up with TotalDebit 0 and later a balance of −200.
                cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;";
                cmd251.ExecuteNonQuery();
                con251.Close();
            }
            // Without Carry Forward Code Ends 
            if (CarryCheck.Checked)
            {
                // With carry-forward, the range starts at OldDate instead of StartDate, so
                // balances include entries from before the current period. The branch switch and
                // the zero-fill step are otherwise the same as above.
                if (!AllCheck.Checked)
                {
                    string Extra21 = BranchCombo.Text;
                    string Extra20 = " BEGIN";
                    string Extra19 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch" + " and LedDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra18 = " SET @Counter = @Counter +1";
                    string Extra17 = " END";
                    string Extra16 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra20 + Extra19 + Extra18 + Extra17;
                    con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con250.State == ConnectionState.Open)
                        con250.Close();
                    con250.Open();
                    cmd250 = con250.CreateCommand();
                    cmd250.CommandType = CommandType.Text;
                    cmd250.CommandText = Extra16;
                    cmd250.Parameters.AddWithValue("@Branch", Extra21);
                    cmd250.ExecuteNonQuery();
                    con250.Close();
                }
                // All Branches Not Condition Ends 
                else
                {
                    // This is the all-branches debit sum, over OldDate to EndDate.
                    string Extra28 = "All Branches";
                    string Extra27 = " BEGIN";
                    string Extra26 = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> " + "'" + Extra28 + "'" + " and LedDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra25 = " SET @Counter = @Counter +1";
                    string Extra24 = " END";
                    string Extra23 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra27 + Extra26 + Extra25 + Extra24;
                    con250.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con250.State == ConnectionState.Open)
                        con250.Close();
                    con250.Open();
                    cmd250 = con250.CreateCommand();
                    cmd250.CommandType = CommandType.Text;
                    cmd250.CommandText = Extra23;
                    cmd250.ExecuteNonQuery();
                    con250.Close();
                }
                // All Branches Condition Ends 
                con251.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con251.State == ConnectionState.Open)
                    con251.Close();
                con251.Open();
                cmd251 = con251.CreateCommand();
                cmd251.CommandType = CommandType.Text;
                cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;";
                cmd251.ExecuteNonQuery();
                con251.Close();
            }
            // Carry Forward Code Ends 
            CrBTN_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        
        /// <summary>
        /// Does the same work as the debit handler, but for the credit column: it rewrites
        /// TotalCredit from SUM(LedCr), fills NULLs with zero, then calls BalBtn_Click. It uses its
        /// own connections, con252 and con253.
        /// </summary>
        private void CrBTN_Click(object sender, EventArgs e)
        {
            // CarryCheck again chooses StartDate (unchecked) or OldDate (checked) as the lower
            // date bound, matching the debit step. That way both columns cover the same range.
            if (!CarryCheck.Checked)
            {
                if (!AllCheck.Checked)
                {
                    string Extra7 = BranchCombo.Text;
                    string Extra6 = " BEGIN";
                    // This is a correlated credit sum for every LedgerHeadTbl row, filtered to the
                    // bound branch and StartDate to EndDate. Heads with no entries get NULL here.
                    string Extra5 = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch" + " and LedDate between " + "'" + StartDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra4 = " SET @Counter = @Counter +1";
                    string Extra3 = " END";
                    string Extra2 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra6 + Extra5 + Extra4 + Extra3;
                    con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con252.State == ConnectionState.Open)
                        con252.Close();
                    con252.Open();
                    cmd252 = con252.CreateCommand();
                    cmd252.CommandType = CommandType.Text;
                    cmd252.CommandText = Extra2;
                    cmd252.Parameters.AddWithValue("@Branch", Extra7);
                    cmd252.ExecuteNonQuery();
                    con252.Close();
                }
                else
                {
                    string Extra14 = "All Branches";
                    string Extra13 = " BEGIN";
                    // The all-branches credit sum excludes only rows whose LedBranch is the
                    // literal 'All Branches'.
                    string Extra12 = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> " + "'" + Extra14 + "'" + " and LedDate between " + "'" + StartDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra11 = " SET @Counter = @Counter +1";
                    string Extra10 = " END";
                    string Extra9 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra13 + Extra12 + Extra11 + Extra10;
                    con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con252.State == ConnectionState.Open)
                        con252.Close();
                    con252.Open();
                    cmd252 = con252.CreateCommand();
                    cmd252.CommandType = CommandType.Text;
                    cmd252.CommandText = Extra9;
                    cmd252.ExecuteNonQuery();
                    con252.Close();
                }
                // All Branches 
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open)
                    con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                // Zero-fills credit NULLs so that the balance step can subtract without producing
                // NULL.
                cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }
            // Without Carry Forward Code Ends 
            if (CarryCheck.Checked)
            {
                if (!AllCheck.Checked)
                {
                    string Extra21 = BranchCombo.Text;
                    string Extra20 = " BEGIN";
                    // This is the carry-forward, single-branch credit sum, starting at OldDate.
                    string Extra19 = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch" + " and LedDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra18 = " SET @Counter = @Counter +1";
                    string Extra17 = " END";
                    string Extra16 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra20 + Extra19 + Extra18 + Extra17;
                    con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con252.State == ConnectionState.Open)
                        con252.Close();
                    con252.Open();
                    cmd252 = con252.CreateCommand();
                    cmd252.CommandType = CommandType.Text;
                    cmd252.CommandText = Extra16;
                    cmd252.Parameters.AddWithValue("@Branch", Extra21);
                    cmd252.ExecuteNonQuery();
                    con252.Close();
                }
                // All Branches Not Condition Ends 
                else
                {
                    string Extra28 = "All Branches";
                    string Extra27 = " BEGIN";
                    // This is the carry-forward, all-branches credit sum, starting at OldDate.
                    string Extra26 = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> " + "'" + Extra28 + "'" + " and LedDate between " + "'" + OldDate.Value.ToString("MM/dd/yyyy") + "'" + " And " + "'" + EndDate.Value.ToString("MM/dd/yyyy") + "'" + ");";
                    string Extra25 = " SET @Counter = @Counter +1";
                    string Extra24 = " END";
                    string Extra23 = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra27 + Extra26 + Extra25 + Extra24;
                    con252.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                    if (con252.State == ConnectionState.Open)
                        con252.Close();
                    con252.Open();
                    cmd252 = con252.CreateCommand();
                    cmd252.CommandType = CommandType.Text;
                    cmd252.CommandText = Extra23;
                    cmd252.ExecuteNonQuery();
                    con252.Close();
                }
                // All Branches Condition Ends 
                con253.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
                if (con253.State == ConnectionState.Open)
                    con253.Close();
                con253.Open();
                cmd253 = con253.CreateCommand();
                cmd253.CommandType = CommandType.Text;
                cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;";
                cmd253.ExecuteNonQuery();
                con253.Close();
            }
            // Carry Forward Code Ends 
            BalBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
        
        /// <summary>
        /// Sets LedStatementBalance on every LedgerHeadTbl row from the two totals written by the
        /// debit and credit handlers, then calls OKBtn_Click. It depends on those handlers having
        /// replaced NULL totals with 0.
        /// </summary>
        private void BalBtn_Click(object sender, EventArgs e)
        {
            string Extra3 = " BEGIN";
            // Balance is debit minus credit. For example, TotalDebit 500 and TotalCredit 200 give
            // 300, and a credit-heavy head gives a negative value.
            string Extra2 = " UPDATE LedgerHeadTbl SET LedStatementBalance = (TotalDebit - TotalCredit);";
            string Extra1 = " SET @Counter = @Counter +1";
            string Extra = " END";
            // The same 50-pass WHILE wrapper as in the sum steps. The UPDATE reads only columns of
            // the row itself, so each pass writes the same balance.
            string query = "DECLARE @Counter INT" + "\r\n" + "DECLARE @Qty INT = 50" + "\r\n" + "SET @Counter = 1" + "\r\n" + "WHILE @Counter <= @Qty" + Extra3 + Extra2 + Extra1 + Extra;
            con254.ConnectionString = My.MyProject.Forms.Form1.DTConText.Text + ";Persist Security Info=True";
            if (con254.State == ConnectionState.Open)
                con254.Close();
            con254.Open();
            cmd254 = con254.CreateCommand();
            cmd254.CommandType = CommandType.Text;
            cmd254.CommandText = query;
            cmd254.ExecuteNonQuery();
            con254.Close();
            // Passes the original sender and event args on, finishing the chain that started at
            // the debit handler.
            OKBtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
    }
}
