' Builds the figures behind a profit and loss view from ledger data in the database named by
' Form1's connection text box. Loading the form fills the dataset tables and binds the branch
' combo. The show button refills the tables, sets OneDayBefore to the day before StartDate and
' starts openingin_Click. The debit, credit and balance steps run as a fixed chain, each ending by
' calling the next: Drbtn_Click, CrBtn_Click, CalculateBtn_Click, AddOpeningStock_Click, then
' SalesBtn_Click. They share LedgerHeadTbl as their state, so debit and credit totals must be
' written and their NULLs zeroed before the balance step subtracts them.
Partial Public Class PandL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each table adapter takes its connection string from Form1.DTConText.Text just before its
    ''' Fill, so the form reads whichever database that text box names when it opens. LedgerHeadTbl
    ''' is not filled here; it is loaded only after the balance step has written its totals.
    ''' </summary>
    Private Sub PandL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BalanceSheetAssetsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BalanceSheetAssetsTableAdapter.Fill(Me.DordaFenDBDataSet.BalanceSheetAssets)

        Me.BalanceSheetLiabilitiesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BalanceSheetLiabilitiesTableAdapter.Fill(Me.DordaFenDBDataSet.BalanceSheetLiabilities)
        Me.PandLAccountTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PandLAccountTableAdapter.Fill(Me.DordaFenDBDataSet.PandLAccount)

        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        Me.TradingAccountTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TradingAccountTableAdapter.Fill(Me.DordaFenDBDataSet.TradingAccount)
        Me.PhysicalInventoryRegisterTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PhysicalInventoryRegisterTableAdapter.Fill(Me.DordaFenDBDataSet.PhysicalInventoryRegister)
        ' The branch table is filled before the combo is bound below, so the combo has rows to
        ' list as soon as its data source is set.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' The combo is bound here, once the form has its binding context: on Mono a combo bound in
        ' InitializeComponent before it has one never lists the branches.
        BranchCombo.DisplayMember = "BranchName"
        BranchCombo.DataSource = BranchHeadTblBindingSource

    End Sub
    ''' <summary>
    ''' Refills the summary tables from the current database before the calculation starts, so a
    ''' repeated run does not show rows left from an earlier one.
    ''' </summary>
    Private Sub ShowBttnn_Click(sender As Object, e As EventArgs) Handles ShowBttnn.Click
        ' The picture box and wait cursor show that work is under way, and disabling the button
        ' stops a second click from starting another run.
        PictureBox1.Visible = True
        Me.Cursor = Cursors.WaitCursor
        ShowBttnn.Enabled = False
        Me.BalanceSheetAssetsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BalanceSheetAssetsTableAdapter.Fill(Me.DordaFenDBDataSet.BalanceSheetAssets)
        Me.BalanceSheetLiabilitiesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BalanceSheetLiabilitiesTableAdapter.Fill(Me.DordaFenDBDataSet.BalanceSheetLiabilities)
        Me.PandLAccountTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PandLAccountTableAdapter.Fill(Me.DordaFenDBDataSet.PandLAccount)

        Me.AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        Me.TradingAccountTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TradingAccountTableAdapter.Fill(Me.DordaFenDBDataSet.TradingAccount)

        ' The previous-period queries in Drbtn_Click and CrBtn_Click run from OpeningDt up to
        ' OneDayBefore, so setting it one day before StartDate makes that range end where the
        ' current period begins. With no overlap, no ledger line is counted in both periods.
        OneDayBefore.Value = StartDate.Value.AddDays(-1)
        openingin_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Writes two debit sums into every LedgerHeadTbl row: TotalDebit for StartDate to EndDate, and
    ''' PreviousPeriodDR for OpeningDt to OneDayBefore. AllCheck chooses between one branch from the
    ''' combo and all branches. It then turns NULL sums into zero and hands on to CrBtn_Click.
    ''' </summary>
    Private Sub Drbtn_Click(sender As Object, e As EventArgs)
        If AllCheck.Checked = False Then
            Dim Branch1 As String = BranchCombo.Text
            Dim updtdebit As String = " BEGIN"
            ' The subquery is correlated: LedName is the head row being updated, so each head gets
            ' the sum of only its own ledger lines. BETWEEN includes both end dates, and each date
            ' becomes eight digits, year then month then day. A head with no matching lines gets
            ' NULL, because SUM over no rows returns NULL.
            Dim updtdebit2 As String = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & StartDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim updtdebit3 As String = " SET @Counter = @Counter +1"
            Dim updtdebit4 As String = " END"
            ' The batch wraps the UPDATE in a WHILE loop that runs it 50 times. Each pass sums the
            ' same rows and writes the same values, so the table ends as it would after one pass.
            Dim updtdebit5 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtdebit & updtdebit2 & updtdebit3 & updtdebit4
            con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            ' Open throws on a connection that is already open, so a connection left open by an
            ' earlier run is closed first.
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = updtdebit5
            ' The branch name goes in as a parameter. The dates are written into the SQL text as
            ' yyyyMMdd literals.
            Dim branchParam = cmd250.CreateParameter()
            branchParam.ParameterName = "@Branch"
            branchParam.Value = Branch1
            cmd250.Parameters.Add(branchParam)
            cmd250.ExecuteNonQuery()
            con250.Close()

            Dim Branch1PR As String = BranchCombo.Text
            Dim updtdebitPR As String = " BEGIN"
            ' The previous-period sum uses the same branch filter but the range from OpeningDt to
            ' OneDayBefore. If OpeningDt is later than OneDayBefore, BETWEEN matches nothing and
            ' every head gets NULL, which is zeroed further down.
            Dim updtdebit2PR As String = " UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & OpeningDt.Value.ToString("yyyyMMdd") & "' And '" & OneDayBefore.Value.ToString("yyyyMMdd") & "');"
            Dim updtdebit3PR As String = " SET @Counter = @Counter +1"
            Dim updtdebit4PR As String = " END"
            Dim updtdebit5PR As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtdebitPR & updtdebit2PR & updtdebit3PR & updtdebit4PR
            con250o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con250o.State = ConnectionState.Open Then con250o.Close()
            con250o.Open()
            cmd250o = con250o.CreateCommand
            cmd250o.CommandType = CommandType.Text
            cmd250o.CommandText = updtdebit5PR
            Dim branchParamPR = cmd250o.CreateParameter()
            branchParamPR.ParameterName = "@Branch"
            branchParamPR.Value = Branch1PR
            cmd250o.Parameters.Add(branchParamPR)
            cmd250o.ExecuteNonQuery()
            con250o.Close()
        Else
            ' Every branch is summed by excluding only ledger lines whose branch is the literal
            ' text "All Branches". Lines with a NULL branch also drop out, because a comparison
            ' with NULL is never true. The text is fixed here, so it is written into the SQL and
            ' no parameter is added.
            Dim Branch1 As String = "All Branches"
            Dim updtdebit As String = " BEGIN"
            Dim updtdebit2 As String = " UPDATE LedgerHeadTbl SET TotalDebit = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & Branch1 & "' and LedDate between '" & StartDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim updtdebit3 As String = " SET @Counter = @Counter +1"
            Dim updtdebit4 As String = " END"
            Dim updtdebit5 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtdebit & updtdebit2 & updtdebit3 & updtdebit4
            con250.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con250.State = ConnectionState.Open Then con250.Close()
            con250.Open()
            cmd250 = con250.CreateCommand
            cmd250.CommandType = CommandType.Text
            cmd250.CommandText = updtdebit5
            cmd250.ExecuteNonQuery()
            con250.Close()

            Dim Branch1po As String = "All Branches"
            Dim updtdebitPR As String = " BEGIN"
            Dim updtdebit2PR As String = " UPDATE LedgerHeadTbl SET PreviousPeriodDR = (SELECT SUM(LedDr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & Branch1po & "' and LedDate between '" & OpeningDt.Value.ToString("yyyyMMdd") & "' And '" & OneDayBefore.Value.ToString("yyyyMMdd") & "');"
            Dim updtdebit3PR As String = " SET @Counter = @Counter +1"
            Dim updtdebit4PR As String = " END"
            Dim updtdebit5PR As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtdebitPR & updtdebit2PR & updtdebit3PR & updtdebit4PR
            con250o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con250o.State = ConnectionState.Open Then con250o.Close()
            con250o.Open()
            cmd250o = con250o.CreateCommand
            cmd250o.CommandType = CommandType.Text
            cmd250o.CommandText = updtdebit5PR
            cmd250o.ExecuteNonQuery()
            con250o.Close()
        End If

        ' Heads with no ledger lines in range were left NULL. They are set to zero here so that
        ' the subtraction in CalculateBtn_Click gives a number instead of NULL.
        con251.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con251.State = ConnectionState.Open Then con251.Close()
        con251.Open()
        cmd251 = con251.CreateCommand
        cmd251.CommandType = CommandType.Text
        cmd251.CommandText = "Update LedgerHeadTbl SET TotalDebit = '0' Where TotalDebit Is NULL;"
        cmd251.ExecuteNonQuery()
        con251.Close()

        con251o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con251o.State = ConnectionState.Open Then con251o.Close()
        con251o.Open()
        cmd251o = con251o.CreateCommand
        cmd251o.CommandType = CommandType.Text
        cmd251o.CommandText = "Update LedgerHeadTbl SET PreviousPeriodDR = '0' Where PreviousPeriodDR Is NULL;"
        cmd251o.ExecuteNonQuery()
        con251o.Close()

        ' The credit totals must be filled in before any balance is computed, so the chain goes on
        ' to CrBtn_Click.
        CrBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Mirrors Drbtn_Click for credits. It sums LedCr into TotalCredit over StartDate to EndDate
    ''' and into PreviousPeriodCR over OpeningDt to OneDayBefore, using the same branch choice from
    ''' AllCheck, then zeroes NULL results.
    ''' </summary>
    Private Sub CrBtn_Click(sender As Object, e As EventArgs)
        If AllCheck.Checked = False Then
            'This is for Running Total for Credit
            Dim Branch2 As String = BranchCombo.Text
            Dim updtcr As String = " BEGIN"
            ' The same correlated sum as the debit step, with LedCr in place of LedDr. In
            ' single-branch mode the combo's text is bound as @Branch.
            Dim updtcr2 As String = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & StartDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim updtcr3 As String = " SET @Counter = @Counter +1"
            Dim updtcr4 As String = " END"
            Dim updtcr5 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtcr & updtcr2 & updtcr3 & updtcr4
            con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = updtcr5
            Dim branchParam = cmd252.CreateParameter()
            branchParam.ParameterName = "@Branch"
            branchParam.Value = Branch2
            cmd252.Parameters.Add(branchParam)
            cmd252.ExecuteNonQuery()
            con252.Close()

            Dim Branch2PR As String = BranchCombo.Text
            Dim updtcrPR As String = " BEGIN"
            Dim updtcr2PR As String = " UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch = @Branch and LedDate between '" & OpeningDt.Value.ToString("yyyyMMdd") & "' And '" & OneDayBefore.Value.ToString("yyyyMMdd") & "');"
            Dim updtcr3PR As String = " SET @Counter = @Counter +1"
            Dim updtcr4PR As String = " END"
            Dim updtcr5PR As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtcrPR & updtcr2PR & updtcr3PR & updtcr4PR
            con252o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252o.State = ConnectionState.Open Then con252o.Close()
            con252o.Open()
            cmd252o = con252o.CreateCommand
            cmd252o.CommandType = CommandType.Text
            cmd252o.CommandText = updtcr5PR
            Dim branchParamPR = cmd252o.CreateParameter()
            branchParamPR.ParameterName = "@Branch"
            branchParamPR.Value = Branch2PR
            cmd252o.Parameters.Add(branchParamPR)
            cmd252o.ExecuteNonQuery()
            con252o.Close()
        Else
            ' In all-branches mode only lines whose branch text is "All Branches" or NULL are left
            ' out, matching the debit step so both sides cover the same ledger lines.
            Dim Branch2 As String = "All Branches"
            Dim updtcr As String = " BEGIN"
            Dim updtcr2 As String = " UPDATE LedgerHeadTbl SET TotalCredit = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & Branch2 & "' and LedDate between '" & StartDate.Value.ToString("yyyyMMdd") & "' And '" & EndDate.Value.ToString("yyyyMMdd") & "');"
            Dim updtcr3 As String = " SET @Counter = @Counter +1"
            Dim updtcr4 As String = " END"
            Dim updtcr5 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtcr & updtcr2 & updtcr3 & updtcr4
            con252.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252.State = ConnectionState.Open Then con252.Close()
            con252.Open()
            cmd252 = con252.CreateCommand
            cmd252.CommandType = CommandType.Text
            cmd252.CommandText = updtcr5
            cmd252.ExecuteNonQuery()
            con252.Close()

            Dim Branch2po As String = "All Branches"
            Dim updtcrPR As String = " BEGIN"
            Dim updtcr2PR As String = " UPDATE LedgerHeadTbl SET PreviousPeriodCR = (SELECT SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = LedName AND LedBranch <> '" & Branch2po & "' and LedDate between '" & OpeningDt.Value.ToString("yyyyMMdd") & "' And '" & OneDayBefore.Value.ToString("yyyyMMdd") & "');"
            Dim updtcr3PR As String = " SET @Counter = @Counter +1"
            Dim updtcr4PR As String = " END"
            Dim updtcr5PR As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & updtcrPR & updtcr2PR & updtcr3PR & updtcr4PR
            con252o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con252o.State = ConnectionState.Open Then con252o.Close()
            con252o.Open()
            cmd252o = con252o.CreateCommand
            cmd252o.CommandType = CommandType.Text
            cmd252o.CommandText = updtcr5PR
            cmd252o.ExecuteNonQuery()
            con252o.Close()
        End If

        ' NULL credit totals become zero, for the same reason as the debit cleanup: the balance
        ' step subtracts these columns.
        con253.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con253.State = ConnectionState.Open Then con253.Close()
        con253.Open()
        cmd253 = con253.CreateCommand
        cmd253.CommandType = CommandType.Text
        cmd253.CommandText = "Update LedgerHeadTbl SET TotalCredit = '0' Where TotalCredit Is NULL;"
        cmd253.ExecuteNonQuery()
        con253.Close()

        con253o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con253o.State = ConnectionState.Open Then con253o.Close()
        con253o.Open()
        cmd253o = con253o.CreateCommand
        cmd253o.CommandType = CommandType.Text
        cmd253o.CommandText = "Update LedgerHeadTbl SET PreviousPeriodCR = '0' Where PreviousPeriodCR Is NULL;"
        cmd253o.ExecuteNonQuery()
        con253o.Close()

        ' Both sides are now present and free of NULLs, so the balances can be computed.
        CalculateBtn_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Works out the balances from the totals the two earlier steps wrote. It then reloads
    ''' LedgerHeadTbl into the dataset so the form shows the new figures.
    ''' </summary>
    Private Sub CalculateBtn_Click(sender As Object, e As EventArgs)
        'This is for StatementBalance

        Dim slctstbal As String = " BEGIN"
        ' The statement balance is debits minus credits, so a positive value is a net debit. For
        ' example, TotalDebit 500 and TotalCredit 200 give 300, while 200 and 500 give -300.
        Dim slctstbal2 As String = " UPDATE LedgerHeadTbl SET LedStatementBalance = (TotalDebit - TotalCredit);"
        Dim slctstbal3 As String = " SET @Counter = @Counter +1"
        Dim slctstbal4 As String = " END"
        Dim slctstbal5 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & slctstbal & slctstbal2 & slctstbal3 & slctstbal4
        con254.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con254.State = ConnectionState.Open Then con254.Close()
        con254.Open()
        cmd254 = con254.CreateCommand
        cmd254.CommandType = CommandType.Text
        cmd254.CommandText = slctstbal5
        cmd254.ExecuteNonQuery()
        con254.Close()

        Dim slctstbalPR As String = " BEGIN"
        ' The previous-period total uses the same sign rule. For example, PreviousPeriodDR 80 and
        ' PreviousPeriodCR 120 give -40.
        Dim slctstbalPR2 As String = " UPDATE LedgerHeadTbl SET PreviousPeriodTotal = (PreviousPeriodDR - PreviousPeriodCR);"
        Dim slctstbalPR3 As String = " SET @Counter = @Counter +1"
        Dim slctstbalPR4 As String = " END"
        Dim slctstbalPR5 As String = "DECLARE @Counter INT" & vbNewLine & "DECLARE @Qty INT = 50" & vbNewLine & "SET @Counter = 1" & vbNewLine & "WHILE @Counter <= @Qty" & slctstbalPR & slctstbalPR2 & slctstbalPR3 & slctstbalPR4
        con254o.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con254o.State = ConnectionState.Open Then con254o.Close()
        con254o.Open()
        cmd254o = con254o.CreateCommand
        cmd254o.CommandType = CommandType.Text
        cmd254o.CommandText = slctstbalPR5
        cmd254o.ExecuteNonQuery()
        con254o.Close()

        ' The balances were changed directly in the database, so the dataset table is filled again
        ' here to pick them up.
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        AddOpeningStock_Click(sender, e)

    End Sub
    ''' <summary>
    ''' Adds an "Opening Stock" row to the trading account grid when an opening stock amount has
    ''' been entered, then moves on to the sales step.
    ''' </summary>
    Private Sub AddOpeningStock_Click(sender As Object, e As EventArgs)
        ' An empty text box adds no row, but the chain still goes on to SalesBtn_Click.
        If OPeningStockTxt.Text <> "" Then
            ' The row is created through the binding source and passed to SelectNewRow. The two
            ' writes below go through CurrentRow, so they land on the new row only if it is the
            ' current row.
            SelectNewRow(TradingAccountDataGridView, Me.TradingAccountBindingSource.AddNew())
            TradingAccountDataGridView.CurrentRow.Cells(0).Value = "Opening Stock"
            ' Val reads the leading number in the text and stops at the first character it cannot
            ' use. For example, "1500.50" gives 1500.5, "12abc" gives 12 and "abc" gives 0.
            TradingAccountDataGridView.CurrentRow.Cells(2).Value = Val(OPeningStockTxt.Text)
        End If

        ' The chain continues into the sales step whether or not an opening stock row was added.
        SalesBtn_Click(sender, e)
    End Sub
End Class
