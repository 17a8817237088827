/*
 * Builds a profit-and-loss form whose click handler works out opening and closing inventory values
 * from the ledger and then passes control to other handlers on the form. On load, and again on
 * each show click, every typed table adapter takes its connection string from a text box and fills
 * its table in the shared DordaFenDBDataSet. The click handler then sets OneDayBefore to the day
 * before StartDate. When RadioButton4 is checked, it sums Inventory debits and credits from
 * LedgerMainTBL, either for the branch shown on the main frame or, with AllCheck ticked, across
 * branch rows. It writes debit minus credit into the opening and closing stock boxes and calls
 * Drbtn_Click; otherwise it calls openingin_Click.
 */
using System;
using System.CodeDom.Compiler;
using System.Data;
using System.Globalization;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using System.Data.SqlClient;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class PandL : Form
    {
        #region Boilerplate properties

        /// <summary>
        /// Each property here wraps a control field. Each setter carries
        /// MethodImplOptions.Synchronized, so an assignment locks on the form instance while it
        /// runs; the getters take no lock.
        /// </summary>
        internal virtual TextBox IndirectIncomeTxt
        {
            get => _IndirectIncomeTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _IndirectIncomeTxt = value;
        }
        internal virtual Button IndirectIncomeBtn
        {
            get => _IndirectIncomeBtn;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _IndirectIncomeBtn = value;
        }
        internal virtual TextBox baltoal
        {
            get => _baltoal;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _baltoal = value;
        }
        internal virtual TextBox crtotal
        {
            get => _crtotal;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _crtotal = value;
        }
        internal virtual TextBox drtotal
        {
            get => _drtotal;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _drtotal = value;
        }
        internal virtual TextBox tempanstxtt
        {
            get => _tempanstxtt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _tempanstxtt = value;
        }
        internal virtual TextBox TotalDirectExp
        {
            get => _TotalDirectExp;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _TotalDirectExp = value;
        }
        internal virtual Button directexpcalc
        {
            get => _directexpcalc;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _directexpcalc = value;
        }
        internal virtual DataGridView AccountGroupHeadDataGridView
        {
            get => _AccountGroupHeadDataGridView;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _AccountGroupHeadDataGridView = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
        {
            get => _DataGridViewTextBoxColumn8;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn8 = value;
        }
        internal virtual DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
        {
            get => _DataGridViewTextBoxColumn9;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _DataGridViewTextBoxColumn9 = value;
        }
        internal virtual Button DirectIncomeBtn
        {
            get => _DirectIncomeBtn;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _DirectIncomeBtn = value;
        }
        internal virtual TextBox DirectIncomeTxt
        {
            get => _DirectIncomeTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _DirectIncomeTxt = value;
        }
        internal virtual TextBox NetPurchaseTxt
        {
            get => _NetPurchaseTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _NetPurchaseTxt = value;
        }
        internal virtual TextBox purchaseRtnTxt
        {
            get => _purchaseRtnTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _purchaseRtnTxt = value;
        }
        internal virtual TextBox PurchaseTxt
        {
            get => _PurchaseTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _PurchaseTxt = value;
        }
        internal virtual Button SalesBtn
        {
            get => _SalesBtn;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _SalesBtn = value;
        }
        internal virtual TextBox TextBox1
        {
            get => _TextBox1;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _TextBox1 = value;
        }
        internal virtual TextBox SalesRtnTxt
        {
            get => _SalesRtnTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _SalesRtnTxt = value;
        }
        internal virtual TextBox SalesTxt
        {
            get => _SalesTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _SalesTxt = value;
        }
        internal virtual Button AddOpeningStock
        {
            get => _AddOpeningStock;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _AddOpeningStock = value;
        }
        internal virtual TextBox ClossingStockAmountTextBox
        {
            get => _ClossingStockAmountTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _ClossingStockAmountTextBox = value;
        }
        internal virtual TextBox OpeningStockAmountTextBox
        {
            get => _OpeningStockAmountTextBox;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _OpeningStockAmountTextBox = value;
        }
        internal virtual Button CalculateBtn
        {
            get => _CalculateBtn;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _CalculateBtn = value;
        }
        internal virtual Button CrBtn
        {
            get => _CrBtn;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _CrBtn = value;
        }
        internal virtual Button Drbtn
        {
            get => _Drbtn;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _Drbtn = value;
        }
        /// <summary>
        /// Receives the opening stock figure from ShowBttnn_Click as the text form of a Double, for
        /// example "1100.5".
        /// </summary>
        internal virtual TextBox OPeningStockTxt
        {
            get => _OPeningStockTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _OPeningStockTxt = value;
        }
        /// <summary>
        /// Receives the closing stock figure from ShowBttnn_Click in the same text form as the
        /// opening stock box.
        /// </summary>
        internal virtual TextBox ClossingStockTxt
        {
            get => _ClossingStockTxt;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _ClossingStockTxt = value;
        }
        internal virtual Panel Panel8
        {
            get => _Panel8;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _Panel8 = value;
        }
        internal virtual Panel Panel9
        {
            get => _Panel9;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _Panel9 = value;
        }
        internal virtual Label HedderLabel
        {
            get => _HedderLabel;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _HedderLabel = value;
        }
        /// <summary>
        /// Made visible at the start of ShowBttnn_Click, together with the wait cursor, while the
        /// ledger queries run.
        /// </summary>
        internal virtual PictureBox PictureBox1
        {
            get => _PictureBox1;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _PictureBox1 = value;
        }
        /// <summary>
        /// Chooses the path in ShowBttnn_Click: when checked, the inventory sums are computed and
        /// Drbtn_Click follows; when unchecked, only openingin_Click runs.
        /// </summary>
        internal virtual RadioButton RadioButton4
        {
            get => _RadioButton4;
            [MethodImpl(MethodImplOptions.Synchronized)] set => _RadioButton4 = value;
        }
        #endregion

        /// <summary>
        /// For each of the seven adapters, the connection string is set before Fill, because Fill
        /// opens the adapter's connection with whatever string it holds at that moment. The string
        /// comes from Form1's DTConText box. If that text is not a valid connection string, the
        /// first failing assignment or Fill throws, and the tables after it stay empty.
        /// </summary>
        private void PandL_Load(object sender, EventArgs e)
        {
            BalanceSheetAssetsTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            BalanceSheetAssetsTableAdapter.Fill(DordaFenDBDataSet.BalanceSheetAssets);
            BalanceSheetLiabilitiesTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            BalanceSheetLiabilitiesTableAdapter.Fill(DordaFenDBDataSet.BalanceSheetLiabilities);
            PandLAccountTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            PandLAccountTableAdapter.Fill(DordaFenDBDataSet.PandLAccount);
            AccountGroupHeadTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            AccountGroupHeadTableAdapter.Fill(DordaFenDBDataSet.AccountGroupHead);
            TradingAccountTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            TradingAccountTableAdapter.Fill(DordaFenDBDataSet.TradingAccount);
            PhysicalInventoryRegisterTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            PhysicalInventoryRegisterTableAdapter.Fill(DordaFenDBDataSet.PhysicalInventoryRegister);
            BranchHeadTblTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            BranchHeadTblTableAdapter.Fill(DordaFenDBDataSet.BranchHeadTbl);
        }
        /// <summary>
        /// Refreshes the dataset, then computes stock figures or delegates, depending on
        /// RadioButton4 and AllCheck. Every ledger query opens a connection, reads one scalar
        /// through a data reader, and closes it again before the next query starts.
        /// </summary>
        private void ShowBttnn_Click(object sender, EventArgs e)
        {
            // The picture box, the wait cursor and the disabled button show that work is under way
            // and stop a second click from starting another run meanwhile.
            PictureBox1.Visible = true;
            Cursor = Cursors.WaitCursor;
            ShowBttnn.Enabled = false;
            // Only five of the seven adapters filled on load are refilled here;
            // PhysicalInventoryRegister and BranchHeadTbl keep the rows loaded when the form
            // opened.
            BalanceSheetAssetsTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            BalanceSheetAssetsTableAdapter.Fill(DordaFenDBDataSet.BalanceSheetAssets);
            BalanceSheetLiabilitiesTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            BalanceSheetLiabilitiesTableAdapter.Fill(DordaFenDBDataSet.BalanceSheetLiabilities);
            PandLAccountTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            PandLAccountTableAdapter.Fill(DordaFenDBDataSet.PandLAccount);
            AccountGroupHeadTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            AccountGroupHeadTableAdapter.Fill(DordaFenDBDataSet.AccountGroupHead);
            TradingAccountTableAdapter.Connection.ConnectionString = DordaFen.My.MyProject.Forms.Form1.DTConText.Text;
            TradingAccountTableAdapter.Fill(DordaFenDBDataSet.TradingAccount);

            // For example, if StartDate is the first day of a month, OneDayBefore becomes the last
            // day of the month before, with the same time of day. It marks the end of the opening
            // stock window and is set before either path, so the later handlers see it too.
            OneDayBefore.Value = StartDate.Value.AddDays(-1.0);
            if (RadioButton4.Checked == true)
            {
                // With AllCheck unticked, every query filters on the branch name in the main
                // frame's branchlbl text.
                if (AllCheck.Checked == false)
                {
                    // ***************** OPENING STOCK ***********************
                    string drval = "0";
                    string crval = "0";
                    // The dates are sent as yyyy-MM-dd strings, which SQL Server converts when
                    // comparing them with LedDate. BETWEEN includes both ends, so the opening
                    // window runs from OldDate through OneDayBefore inclusive.
                    string oldd = OldDate.Value.ToString("yyyy-MM-dd");
                    string opend = OneDayBefore.Value.ToString("yyyy-MM-dd");
                    // The connection string is read from MdiMainFrm's DTConText box, with Persist
                    // Security Info appended. The connection is closed first if open, because
                    // SqlConnection throws InvalidOperationException when ConnectionString is
                    // changed on an open connection.
                    con.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con.State == ConnectionState.Open) con.Close();
                    con.Open();
                    // A new command is created for each query so that parameters added for an
                    // earlier query are not carried into this one.
                    cmd = con.CreateCommand();
                    cmd.CommandType = CommandType.Text;
                    cmd.CommandText = "SELECT SUM(LedDr) \r\n" +
                                      "     FROM LedgerMainTBL  \r\n" +
                                      "     WHERE LedBranch = @branch \r\n" +
                                      "       AND LedLedgerName = 'Inventory'\r\n" +
                                      "       AND LedDate BETWEEN @fromDate AND @toDate";
                    cmd.Parameters.AddWithValue("@branch", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    cmd.Parameters.AddWithValue("@fromDate", oldd);
                    cmd.Parameters.AddWithValue("@toDate", opend);
                    // SUM without GROUP BY always returns exactly one row, so Read succeeds. The
                    // value is DBNull when no rows match. InvariantCulture keeps a period as the
                    // decimal separator, which is the only separator Conversion.Val recognises.
                    SqlDataReader dr = cmd.ExecuteReader();
                    if (dr.Read())
                    { if (!Information.IsDBNull(dr[0])) drval = Convert.ToString(dr[0], CultureInfo.InvariantCulture); }
                    // The reader is closed before the connection, and both are closed before the
                    // next query reuses the same connection object.
                    dr.Close();
                    con.Close();

                    // The second query repeats the first with LedCr, so the debit and credit
                    // totals cover exactly the same rows and dates.
                    con.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con.State == ConnectionState.Open) con.Close();
                    con.Open();
                    cmd = con.CreateCommand();
                    cmd.CommandType = CommandType.Text;
                    cmd.CommandText = "SELECT SUM(LedCr) \r\n" +
                                      "     FROM LedgerMainTBL  \r\n" +
                                      "     WHERE LedBranch = @branch \r\n" +
                                      "       AND LedLedgerName = 'Inventory'\r\n" +
                                      "       AND LedDate BETWEEN @fromDate AND @toDate";
                    cmd.Parameters.AddWithValue("@branch", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    cmd.Parameters.AddWithValue("@fromDate", oldd);
                    cmd.Parameters.AddWithValue("@toDate", opend);
                    SqlDataReader cr = cmd.ExecuteReader();
                    if (cr.Read())
                    { if (!Information.IsDBNull(cr[0])) crval = Convert.ToString(cr[0], CultureInfo.InvariantCulture); }
                    cr.Close();
                    con.Close();
                    // Opening stock is net debit over the window. For example, debits of "1500.5"
                    // and credits of "400" give 1100.5, written as "1100.5". If credits exceed
                    // debits, the figure is negative.
                    OPeningStockTxt.Text = Conversions.ToString(Conversion.Val(drval) - Conversion.Val(crval));
                    // ***************** OPENING STOCK ***********************

                    // ***************** CLOSSING STOCK ***********************
                    string drval2 = "0";
                    string crval2 = "0";
                    string oldd2 = OldDate.Value.ToString("yyyy-MM-dd");
                    string end2 = EndDate.Value.ToString("yyyy-MM-dd");
                    con3.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con3.State == ConnectionState.Open) con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "SELECT SUM(LedDr) \r\n" +
                                       "FROM LedgerMainTBL  \r\n" +
                                       "WHERE LedBranch = @branch \r\n" +
                                       "  AND LedLedgerName = 'Inventory'\r\n" +
                                       "  AND LedDate BETWEEN @fromDate AND @toDate";
                    cmd3.Parameters.AddWithValue("@branch", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    cmd3.Parameters.AddWithValue("@fromDate", oldd2);
                    // Only the upper bound differs from the opening query: EndDate here instead of
                    // OneDayBefore.
                    cmd3.Parameters.AddWithValue("@toDate", end2);
                    SqlDataReader dr3 = cmd3.ExecuteReader();
                    if (dr3.Read())
                    { if (!Information.IsDBNull(dr3[0])) drval2 = Convert.ToString(dr3[0], CultureInfo.InvariantCulture); }
                    dr3.Close();
                    con3.Close();
                    
                    con3.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con3.State == ConnectionState.Open) con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "SELECT SUM(LedCr) \r\n" +
                                       "FROM LedgerMainTBL  \r\n" +
                                       "WHERE LedBranch = @branch \r\n" +
                                       "  AND LedLedgerName = 'Inventory'\r\n" +
                                       "  AND LedDate BETWEEN @fromDate AND @toDate";
                    cmd3.Parameters.AddWithValue("@branch", DordaFen.My.MyProject.Forms.MdiMainFrm.branchlbl.Text);
                    cmd3.Parameters.AddWithValue("@fromDate", oldd2);
                    cmd3.Parameters.AddWithValue("@toDate", end2);
                    SqlDataReader cr3 = cmd3.ExecuteReader();
                    if (cr3.Read())
                    { if (!Information.IsDBNull(cr3[0])) crval2 = Convert.ToString(cr3[0], CultureInfo.InvariantCulture); }
                    cr3.Close();
                    con3.Close();
                    // For example, debits of 5000 and credits of 3200 up to EndDate give "1800".
                    // This value is independent of the opening figure; it is not opening stock
                    // plus movement computed separately.
                    ClossingStockTxt.Text = Conversions.ToString(Conversion.Val(drval2) - Conversion.Val(crval2));
                    // ***************** CLOSSING STOCK ***********************
                }
                else
                {
                    // ***************** OPENING STOCK FOR ALL BRANCH *********
                    string drval = "0";
                    string crval = "0";
                    string oldd = OldDate.Value.ToString("yyyy-MM-dd");
                    string opend = OneDayBefore.Value.ToString("yyyy-MM-dd");
                    con.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con.State == ConnectionState.Open) con.Close();
                    con.Open();
                    cmd = con.CreateCommand();
                    cmd.CommandType = CommandType.Text;
                    cmd.CommandText = "SELECT SUM(LedDr) \r\n" +
                                      "     FROM LedgerMainTBL  \r\n" +
                                      "     WHERE LedBranch <> 'there is no branch selected' \r\n" +
                                      "       AND LedLedgerName = 'Inventory'\r\n" +
                                      "       AND LedDate BETWEEN @fromDate AND @toDate";
                    // Only the two date parameters are added, because the branch condition is
                    // written into the SQL text.
                    cmd.Parameters.AddWithValue("@fromDate", oldd);
                    cmd.Parameters.AddWithValue("@toDate", opend);
                    SqlDataReader dr = cmd.ExecuteReader();
                    if (dr.Read())
                    { if (!Information.IsDBNull(dr[0])) drval = Convert.ToString(dr[0], CultureInfo.InvariantCulture); }
                    dr.Close();
                    con.Close();

                    con.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con.State == ConnectionState.Open) con.Close();
                    con.Open();
                    cmd = con.CreateCommand();
                    cmd.CommandType = CommandType.Text;
                    cmd.CommandText = "SELECT SUM(LedCr) \r\n" +
                                      "     FROM LedgerMainTBL  \r\n" +
                                      "    WHERE LedBranch <> 'there is no branch selected' \r\n" +
                                      "       AND LedLedgerName = 'Inventory'\r\n" +
                                      "       AND LedDate BETWEEN @fromDate AND @toDate";
                    cmd.Parameters.AddWithValue("@fromDate", oldd);
                    cmd.Parameters.AddWithValue("@toDate", opend);
                    SqlDataReader cr = cmd.ExecuteReader();
                    if (cr.Read())
                    { if (!Information.IsDBNull(cr[0])) crval = Convert.ToString(cr[0], CultureInfo.InvariantCulture); }
                    cr.Close();
                    con.Close();
                    // Same debit-minus-credit rule as the single-branch path, applied to the wider
                    // set of rows.
                    OPeningStockTxt.Text = Conversions.ToString(Conversion.Val(drval) - Conversion.Val(crval));
                    // ***************** OPENING STOCK FOR ALL BRANCH *********

                    // ***************** CLOSSING STOCK FOR ALL BRANCH *********
                    string drval2 = "0";
                    string crval2 = "0";
                    string oldd2 = OldDate.Value.ToString("yyyy-MM-dd");
                    string end2 = EndDate.Value.ToString("yyyy-MM-dd");
                    con3.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con3.State == ConnectionState.Open) con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "SELECT SUM(LedDr) \r\n" +
                                       "FROM LedgerMainTBL  \r\n" +
                                       "    WHERE LedBranch <> 'there is no branch selected' \r\n" +
                                       "  AND LedLedgerName = 'Inventory'\r\n" +
                                       "  AND LedDate BETWEEN @fromDate AND @toDate";
                    // The window again runs from OldDate through EndDate, so this cumulative
                    // closing balance matches the single-branch meaning, only over more rows.
                    cmd3.Parameters.AddWithValue("@fromDate", oldd2);
                    cmd3.Parameters.AddWithValue("@toDate", end2);
                    SqlDataReader dr3 = cmd3.ExecuteReader();
                    if (dr3.Read())
                    { if (!Information.IsDBNull(dr3[0])) drval2 = Convert.ToString(dr3[0], CultureInfo.InvariantCulture); }
                    dr3.Close();
                    con3.Close();

                    con3.ConnectionString = DordaFen.My.MyProject.Forms.MdiMainFrm.DTConText.Text + ";Persist Security Info=True";
                    if (con3.State == ConnectionState.Open) con3.Close();
                    con3.Open();
                    cmd3 = con3.CreateCommand();
                    cmd3.CommandType = CommandType.Text;
                    cmd3.CommandText = "SELECT SUM(LedCr) \r\n" +
                                       "FROM LedgerMainTBL  \r\n" +
                                       "    WHERE LedBranch <> 'there is no branch selected' \r\n" +
                                       "  AND LedLedgerName = 'Inventory'\r\n" +
                                       "  AND LedDate BETWEEN @fromDate AND @toDate";
                    cmd3.Parameters.AddWithValue("@fromDate", oldd2);
                    cmd3.Parameters.AddWithValue("@toDate", end2);
                    SqlDataReader cr3 = cmd3.ExecuteReader();
                    if (cr3.Read())
                    { if (!Information.IsDBNull(cr3[0])) crval2 = Convert.ToString(cr3[0], CultureInfo.InvariantCulture); }
                    cr3.Close();
                    con3.Close();
                    // Leaves both stock boxes filled before Drbtn_Click runs, so that handler can
                    // read them.
                    ClossingStockTxt.Text = Conversions.ToString(Conversion.Val(drval2) - Conversion.Val(crval2));
                    // ***************** CLOSSING STOCK FOR ALL BRANCH *********
                }
                // The same sender and event args are passed on. GetObjectValue returns the object
                // itself for reference types and copies only boxed value types. The return stops
                // openingin_Click from also running on this path.
                Drbtn_Click(RuntimeHelpers.GetObjectValue(sender), e);
                return;
            }
            // On this path no stock query runs, so both stock boxes keep whatever they held
            // before. OneDayBefore and the five refilled tables have already been updated for
            // openingin_Click to use.
            openingin_Click(RuntimeHelpers.GetObjectValue(sender), e);
        }
    }
}
