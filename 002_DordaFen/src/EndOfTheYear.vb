' Runs the year-end close for one branch or for all branches. The generate button zeroes every
' ledger head in the database, posts the period's debit and credit sums from LedgerMainTBL and
' derives each balance. It then reloads the balance-sheet heads, adds the previous financial
' year's stored closing balances, saves and totals them, and folds that total into the profit and
' loss row. The close button marks the financial year closed, replaces its stored year-end
' balances with the non-zero balances on screen plus a profit and loss line, moves the company's
' financial year forward and ends the program. Both chains share the grids, their binding filters,
' the date pickers, AllCheck and BranchCombo.
Namespace Global.DordaFen
Public Class EndOfTheYear
    ''' <summary>
    ''' Each adapter is pointed at the connection string held on Form1 before filling. The branch
    ''' and current-period dates are seeded from the main window, so the steps below work on the
    ''' company's active financial year until the Next FY pickers change them.
    ''' </summary>
    Private Sub EndOfTheYear_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        BranchCombo.Text = MdiMainFrm.branchlbl.Text

        StartDate.Value = MdiMainFrm.ComFinancialYearStartDateTimePicker.Value
        EndDate.Value = MdiMainFrm.ComFinancialYearEndDateTimePicker.Value

        YearEndBalanceTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        YearEndBalanceTBLTableAdapter.Fill(Me.DordaFenDBDataSet.YearEndBalanceTBL)

        FinancialYearTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        FinancialYearTBLTableAdapter.Fill(Me.DordaFenDBDataSet.FinancialYearTBL)
    End Sub

    ''' <summary>
    ''' Order matters. Balances are zeroed, posted and derived in the database before LoadAdFilter
    ''' reloads them, so the grid shows the new figures. Previous-year balances are then added in
    ''' the grid and saved, and the total is taken before PNLAdd folds it into the profit and loss
    ''' row.
    ''' </summary>
    Private Sub PandLPreviousPeriod_Click(sender As Object, e As EventArgs) Handles PandLPreviousPeriod.Click

        MakeAllField0()

        Section3Posting()

        CalculateDRandCR()

        MakeNullOrEmptyFields()

        LoadAdFilter()

        AddfrompreviousFY()

        SaveandGenerateTotal()

        TotalCalc()

        ' FYLoad switches the financial-year filter from the previous period to the current one,
        ' which the close chain relies on later.
        FYLoad()
        PNLAdd()

    End Sub

    ''' <summary>
    ''' Writes the grid's edited balances back to LedgerHeadTbl, then hides balance-sheet heads
    ''' whose balance is zero and sorts by the second column. TotalCalc and FYAdd therefore see only
    ''' the non-zero rows.
    ''' </summary>
    Private Sub SaveandGenerateTotal()
        Me.Validate()
        LedgerHeadTblBindingSource.EndEdit()

        LedgerHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)
        LedgerHeadTblBindingSource.Filter = "((LED_TITTLE = 'LIABILITIES' OR LED_TITTLE = 'EQUITY / CAPITAL' OR LED_TITTLE = 'ASSETS') AND LedStatementBalance <> 0)"
        LedgerHeadTblDataGridView.Sort(LedgerHeadTblDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

    End Sub
    ''' <summary>
    ''' Adds to each ledger's cell 2 the closing amount stored for the same ledger name in the
    ''' year-end grid, which LoadAdFilter limits to the previous year's FYID. With no previous-year
    ''' record selected, nothing is added.
    ''' </summary>
    Private Sub AddfrompreviousFY()
        If FinancialYearTBLDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            If row.IsNewRow Then Continue For

            Dim cellValue = row.Cells(0).Value
            If cellValue Is Nothing Then Continue For

            For Each row2 As DataGridViewRow In YearEndBalanceTBLDataGridView.Rows
                If row2.IsNewRow Then Continue For

                Dim cellValue2 = row2.Cells(3).Value
                If cellValue2 Is Nothing Then Continue For

                ' Names are matched as text and only the first matching year-end row is used; for
                ' example, a balance of 300 and a stored 1200 give 1500.
                If cellValue.ToString = cellValue2.ToString Then

                    Dim x As Decimal = 0D
                    Dim y As Decimal = 0D

                    ' A value that does not parse counts as 0 rather than stopping the loop.
                    Decimal.TryParse(row.Cells(2).Value, x)
                    Decimal.TryParse(row2.Cells(5).Value, y)
                    row.Cells(2).Value = x + y
                    Exit For

                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Reloads LedgerHeadTbl so the grid shows the totals just written by the SQL steps, and keeps
    ''' only asset, liability and equity heads. It then selects the previous financial-year record
    ''' for the branch, or the 'All' record when AllCheck is ticked.
    ''' </summary>
    Private Sub LoadAdFilter()
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        LedgerHeadTblBindingSource.Filter = "(LED_TITTLE = 'LIABILITIES' OR LED_TITTLE = 'EQUITY / CAPITAL' OR LED_TITTLE = 'ASSETS')"

        ' Dates go into the filter as #MM/dd/yyyy# literals, the form DataView filter expressions
        ' use for dates.
        Dim startDateG As String = PreFyStart.Value.ToString("MM/dd/yyyy")
        Dim endDateG As String = PreFyEnd.Value.ToString("MM/dd/yyyy")
        If AllCheck.Checked = True Then
            FinancialYearTBLBindingSource.Filter = "StartDate = #" + startDateG + "# AND EndDate = #" + endDateG + "# AND Branch = 'All'"
        Else
            ' Single quotes in the branch name are doubled so the name stays one string literal in
            ' the filter.
            FinancialYearTBLBindingSource.Filter = "StartDate = #" + startDateG + "# AND EndDate = #" + endDateG + "# AND Branch = '" + BranchCombo.Text.Replace("'", "''") + "'"
        End If

        ' The FYID in cell 0 of the selected year limits the year-end grid; with no matching year,
        ' the earlier filter is left as it was.
        If FinancialYearTBLDataGridView.CurrentRow Is Nothing Then
        Else
            Dim currentYear As Integer = FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value
            YearEndBalanceTBLBindingSource.Filter = "FYID = " + CStr(currentYear)
        End If
    End Sub

    ''' <summary>
    ''' Resets debit, credit and balance on every ledger head to 0 in one transaction, so heads with
    ''' no postings in the period end at 0 instead of keeping old figures. A failure rolls the whole
    ''' update back and is reported, but the chain carries on.
    ''' </summary>
    Private Sub MakeAllField0()

        Using conn As New SqlClient.SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
            conn.Open()

            Using trn As SqlClient.SqlTransaction = conn.BeginTransaction()
                Try
                    Using command As New SqlClient.SqlCommand()
                        command.Connection = conn
                        command.Transaction = trn
                        command.CommandType = CommandType.Text
                        ' A timeout of 0 means the command has no time limit.
                        command.CommandTimeout = 0
                        command.CommandText = "
                    SET NOCOUNT ON;

                    UPDATE LedgerHeadTbl WITH (TABLOCK)
                    SET
                        TotalDebit = 0,
                        TotalCredit = 0,
                        LedStatementBalance = 0;
                    "
                        command.ExecuteNonQuery()
                    End Using

                    trn.Commit()

                Catch ex As Exception
                    trn.Rollback()
                    MessageBox.Show("Error 1 : " & ex.Message)
                End Try

            End Using

        End Using

    End Sub
    ''' <summary>
    ''' Sums debits and credits per ledger name over the current period, optionally for one branch,
    ''' and writes them onto the matching ledger heads in one statement. BETWEEN includes both the
    ''' start and end date. Heads without postings are untouched and keep the 0 set by
    ''' MakeAllField0.
    ''' </summary>
    Private Sub Section3Posting()
        Dim startDate As String = Me.StartDate.Value.ToString("yyyy-MM-dd")
        Dim endDate As String = Me.EndDate.Value.ToString("yyyy-MM-dd")
        Dim branchname As String = If(AllCheck.Checked, "", BranchCombo.Text)

        Dim queryString As String = "
        WITH AggregatedData AS (
            SELECT 
                LedLedgerName, 
                SUM(LedDr) AS SumDr, 
                SUM(LedCr) AS SumCr
            FROM LedgerMainTBL
            WHERE LedDate BETWEEN @Start AND @End
            " & If(AllCheck.Checked, "", "AND LedBranch = @Branch") & "
            GROUP BY LedLedgerName
        )
        UPDATE LH
        SET 
            LH.TotalDebit = AD.SumDr,
            LH.TotalCredit = AD.SumCr
        FROM LedgerHeadTbl LH
        INNER JOIN AggregatedData AD ON LH.LedName = AD.LedLedgerName;
    "

        Try
            Using conn As New SqlClient.SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                Using command As New SqlClient.SqlCommand(queryString, conn)
                    ' Add parameters to avoid SQL injection
                    command.Parameters.AddWithValue("@Start", startDate)
                    command.Parameters.AddWithValue("@End", endDate)
                    ' @Branch is added under the same condition that puts the branch clause into
                    ' the SQL. The two must change together, or the query names an undeclared
                    ' variable.
                    If Not AllCheck.Checked Then
                        command.Parameters.AddWithValue("@Branch", branchname)
                    End If

                    conn.Open()
                    command.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: 2  " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Derives each head's balance as debit minus credit, with missing values taken as 0. Debit 500
    ''' and credit 200 give 300, so credit-side heads come out negative.
    ''' </summary>
    Private Sub CalculateDRandCR()
        Dim queryString3 As String = "
        UPDATE LedgerHeadTbl 
        SET LedStatementBalance = ISNULL(TotalDebit, 0) - ISNULL(TotalCredit, 0)
    "

        Using conn3 As New SqlClient.SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
            Using command3 As New SqlClient.SqlCommand(queryString3, conn3)
                Try
                    command3.CommandTimeout = 0
                    conn3.Open()
                    Me.Cursor = Cursors.WaitCursor
                    command3.ExecuteNonQuery()
                    Me.Cursor = Cursors.Default

                Catch ex As Exception
                    ' The wait cursor is reset on failure too.
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Error: 4 " & ex.Message)
                End Try
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Replaces any NULL or empty debit, credit or balance with 0 so the reloaded grid and later
    ''' sums read numbers.
    ''' </summary>
    Private Sub MakeNullOrEmptyFields()
        Using conn5 As New SqlClient.SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
            Dim queryString5 As String = "
            UPDATE LedgerHeadTbl
            SET 
                TotalDebit = ISNULL(NULLIF(TotalDebit, ''), 0),
                TotalCredit = ISNULL(NULLIF(TotalCredit, ''), 0),
                LedStatementBalance = ISNULL(NULLIF(LedStatementBalance, ''), 0)
            WHERE 
                (TotalDebit IS NULL OR TotalDebit = '') OR 
                (TotalCredit IS NULL OR TotalCredit = '') OR 
                (LedStatementBalance IS NULL OR LedStatementBalance = '')"
            Using command5 As New SqlClient.SqlCommand(queryString5, conn5)
                Try
                    command5.CommandTimeout = 0
                    conn5.Open()
                    Me.Cursor = Cursors.WaitCursor
                    command5.ExecuteNonQuery()
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Error: 5 " & ex.Message)
                End Try
            End Using
        End Using

    End Sub
    ''' <summary>
    ''' Adds cell 2 of every row the ledger grid currently shows, so the result depends on the
    ''' binding filter in force. It then formats the sum with the decimal pattern from the main
    ''' window and enables the close button.
    ''' </summary>
    Private Sub TotalCalc()
        Dim TotalVal As String = 0
        Dim TotalValDub As Double

        Dim iColumn2 As Integer
        Dim decimals As String

        For iColumn2 = 0 To LedgerHeadTblDataGridView.RowCount - 1
            TotalVal = TotalVal + LedgerHeadTblDataGridView.Rows(iColumn2).Cells(2).Value
        Next
        TotalLBL.Text = TotalVal
        ' The main window's text becomes the format inside a composite format item; with N2, for
        ' instance, 1234.5 becomes 1,234.50.
        decimals = "{0:" + MdiMainFrm.ComDesimalPlsTextBox.Text + "}"
        TotalLBL.Text = String.Format(decimals, CDbl(TotalLBL.Text))
        ' Group separators are stripped because later code reads the label with Val, which stops
        ' at a comma: Val("1,234.50") would give 1.
        TotalLBL.Text = TotalLBL.Text.Replace(",", String.Empty)

        FyCloseBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Clears the filter and reselects the financial-year record for the current period and branch,
    ''' or the 'All' record.
    ''' </summary>
    Private Sub FYLoad()
        FinancialYearTBLBindingSource.RemoveFilter()
        Dim startDateG As String = StartDate.Value.ToString("MM/dd/yyyy")
        Dim endDateG As String = EndDate.Value.ToString("MM/dd/yyyy")
        If AllCheck.Checked = True Then
            FinancialYearTBLBindingSource.Filter = "StartDate = #" + startDateG + "# AND EndDate = #" + endDateG + "# AND Branch = 'All'"
        Else
            FinancialYearTBLBindingSource.Filter = "StartDate = #" + startDateG + "# AND EndDate = #" + endDateG + "# AND Branch = '" + BranchCombo.Text.Replace("'", "''") + "'"
        End If

    End Sub
    ''' <summary>
    ''' Records the current period as closed. When FYLoad finds no record, a new row is added and
    ''' selected; otherwise the selected existing record is overwritten. Either way it is stamped
    ''' closed with the time, user and the next and previous period dates, then saved.
    ''' </summary>
    Private Sub FYClose()
        FYLoad()
        If FinancialYearTBLDataGridView.RowCount = 0 Then

            SelectNewRow(FinancialYearTBLDataGridView, FinancialYearTBLBindingSource.AddNew())
            If AllCheck.Checked = True Then
                FinancialYearTBLDataGridView.CurrentRow.Cells(1).Value = "All"
            Else
                FinancialYearTBLDataGridView.CurrentRow.Cells(1).Value = BranchCombo.Text
            End If
            FinancialYearTBLDataGridView.CurrentRow.Cells(2).Value = StartDate.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(3).Value = EndDate.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(4).Value = "Yes"
            FinancialYearTBLDataGridView.CurrentRow.Cells(5).Value = Date.Now
            FinancialYearTBLDataGridView.CurrentRow.Cells(6).Value = MdiMainFrm.UserLBL.Text
            FinancialYearTBLDataGridView.CurrentRow.Cells(7).Value = ""
            FinancialYearTBLDataGridView.CurrentRow.Cells(8).Value = NextFyStart.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(9).Value = NextFyEnd.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(10).Value = PreFyStart.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(11).Value = PreFyEnd.Value
            Me.Validate()
            FinancialYearTBLBindingSource.EndEdit()
            FinancialYearTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        Else

            If AllCheck.Checked = True Then
                FinancialYearTBLDataGridView.CurrentRow.Cells(1).Value = "All"
            Else
                FinancialYearTBLDataGridView.CurrentRow.Cells(1).Value = BranchCombo.Text
            End If
            FinancialYearTBLDataGridView.CurrentRow.Cells(2).Value = StartDate.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(3).Value = EndDate.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(4).Value = "Yes"
            FinancialYearTBLDataGridView.CurrentRow.Cells(5).Value = Date.Now
            FinancialYearTBLDataGridView.CurrentRow.Cells(6).Value = MdiMainFrm.UserLBL.Text
            FinancialYearTBLDataGridView.CurrentRow.Cells(7).Value = ""
            FinancialYearTBLDataGridView.CurrentRow.Cells(8).Value = NextFyStart.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(9).Value = NextFyEnd.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(10).Value = PreFyStart.Value
            FinancialYearTBLDataGridView.CurrentRow.Cells(11).Value = PreFyEnd.Value
            Me.Validate()
            FinancialYearTBLBindingSource.EndEdit()
            FinancialYearTBLTableAdapter.Update(Me.DordaFenDBDataSet)
        End If
    End Sub
    ''' <summary>
    ''' Removes every stored year-end balance of the selected financial year before FYAdd writes the
    ''' new set, so a repeated close does not leave duplicates. It then reloads the year-end grid
    ''' and refilters it to that FYID.
    ''' </summary>
    Private Sub FYDelete()
        ' With no financial-year row there is nothing to delete.
        If FinancialYearTBLDataGridView.RowCount <> 0 Then
            Dim connectionString As String = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"

            Using conn As New SqlClient.SqlConnection(connectionString)
                conn.Open()
                Dim query As String = "DELETE FROM YearEndBalanceTBL WHERE FYID = @FYID"
                Using cmd As New SqlClient.SqlCommand(query, conn)
                    cmd.Parameters.AddWithValue("@FYID", FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            YearEndBalanceTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.YearEndBalanceTBLTableAdapter.Fill(Me.DordaFenDBDataSet.YearEndBalanceTBL)

            YearEndBalanceTBLBindingSource.Filter = "FYID = " & FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value
        End If

    End Sub
    ''' <summary>
    ''' Copies every ledger row with a balance into a new year-end row for the selected financial
    ''' year, carrying branch, ledger name, cell 1 and balance. It then adds one profit and loss
    ''' line under LIABILITIES for any remaining total and saves all of them in one adapter update.
    ''' </summary>
    Private Sub FYAdd()
        If FinancialYearTBLDataGridView.CurrentRow Is Nothing Then
            MessageBox.Show("Please select Financial Year first")
            Exit Sub
        End If

        Dim valu As Object = FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value

        For Each LR As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            If LR.IsNewRow Then
                Continue For
            End If
            ' Empty and zero balances are skipped, so only heads with an amount are carried
            ' forward.
            If IsDBNull(LR.Cells(2).Value) OrElse Convert.ToDecimal(LR.Cells(2).Value) = 0 Then
                Continue For
            End If

            SelectNewRow(YearEndBalanceTBLDataGridView, YearEndBalanceTBLBindingSource.AddNew())
            With YearEndBalanceTBLDataGridView.CurrentRow
                .Cells(1).Value = valu
                If AllCheck.Checked = True Then
                    .Cells(2).Value = "All"
                Else
                    .Cells(2).Value = BranchCombo.Text
                End If
                .Cells(3).Value = LR.Cells(0).Value
                .Cells(4).Value = LR.Cells(1).Value
                .Cells(5).Value = LR.Cells(2).Value
            End With

        Next
        ' A positive remaining total is stored negated, so a label of 250.00 gives -250.00. A
        ' total of exactly 0, or an empty label, adds no line.
        If Val(TotalLBL.Text) > 0 Then
            SelectNewRow(YearEndBalanceTBLDataGridView, YearEndBalanceTBLBindingSource.AddNew())
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(1).Value = FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value
            If AllCheck.Checked = True Then
                YearEndBalanceTBLDataGridView.CurrentRow.Cells(2).Value = "All"
            Else
                YearEndBalanceTBLDataGridView.CurrentRow.Cells(2).Value = BranchCombo.Text
            End If
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(3).Value = "PROFIT AND LOSS ACCOUNT"
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(4).Value = "LIABILITIES"
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(5).Value = "-" + TotalLBL.Text
        End If

        ' A negative difference is stored with its minus taken off, so "-150.00" becomes "150.00".
        If Val(TotalLBL.Text) < 0 Then
            SelectNewRow(YearEndBalanceTBLDataGridView, YearEndBalanceTBLBindingSource.AddNew())
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(1).Value = FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value
            If AllCheck.Checked = True Then
                YearEndBalanceTBLDataGridView.CurrentRow.Cells(2).Value = "All"
            Else
                YearEndBalanceTBLDataGridView.CurrentRow.Cells(2).Value = BranchCombo.Text
            End If
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(3).Value = "PROFIT AND LOSS ACCOUNT"
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(4).Value = "LIABILITIES"
            YearEndBalanceTBLDataGridView.CurrentRow.Cells(5).Value = TotalLBL.Text.TrimStart("-"c)
        End If
        Me.Validate()
        YearEndBalanceTBLBindingSource.EndEdit()
        YearEndBalanceTBLTableAdapter.Update(Me.DordaFenDBDataSet)
    End Sub
    ''' <summary>
    ''' Runs the close in a fixed order. FYClose makes sure a selected financial-year record exists,
    ''' then FYDelete clears its old balances and FYAdd stores the new ones, all through the
    ''' selected row's FYID. Only then is the company's period moved to the next year.
    ''' </summary>
    Private Sub FyCloseBtn_Click(sender As Object, e As EventArgs) Handles FyCloseBtn.Click
        FYClose()
        FYDelete()
        FYAdd()
        Using conn As New SqlClient.SqlConnection(Form1.DTConText.Text)
            conn.Open()

            Using command As New SqlClient.SqlCommand()
                command.Connection = conn
                ' With AllCheck ticked, every CompanyTBL row gets the next period; otherwise only
                ' rows of the selected branch do.
                If AllCheck.Checked = True Then
                    command.CommandText = "UPDATE CompanyTBL 
                 SET ComFinancialYearStart = @StartDate,
                     ComFinancialYearEnd = @EndDate"
                    command.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = NextFyStart.Value
                    command.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = NextFyEnd.Value
                Else
                    command.CommandText = "UPDATE CompanyTBL 
                 SET ComFinancialYearStart = @StartDate,
                     ComFinancialYearEnd = @EndDate
                 WHERE ComBranch = @Branch"
                    command.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = NextFyStart.Value
                    command.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = NextFyEnd.Value
                    command.Parameters.Add("@Branch", SqlDbType.NVarChar).Value = BranchCombo.Text
                End If
                command.ExecuteNonQuery()
            End Using
        End Using

        ' After the message, the End statement stops the whole program, so it must be started
        ' again to pick up the new financial year.
        MsgBox("Done. Please Close and Open DordaFen")
        End
    End Sub

    ''' <summary>
    ''' Folds the balance-sheet total into the first row whose name contains PROFIT AND LOSS
    ''' ACCOUNT, keeping its old balance in PreviousPandL. With a total of 500 and a row balance of
    ''' -200, the row becomes -700, and when that row is among those summed the recalculated total
    ''' drops to 0. The change stays in the grid and is not saved here.
    ''' </summary>
    Private Sub PNLAdd()
        For Each row As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            If row.Cells(0).Value IsNot Nothing Then
                Dim cellValue As String = row.Cells(0).Value.ToString()
                If cellValue.Contains("PROFIT AND LOSS ACCOUNT") Then
                    PreviousPandL.Text = row.Cells(2).Value.ToString()
                    Dim totalval2 As Decimal = Val(TotalLBL.Text)
                    totalval2 = -totalval2
                    row.Cells(2).Value = Val(PreviousPandL.Text) + totalval2
                    Exit For
                End If
            End If
        Next
        TotalCalc()

    End Sub
    ''' <summary>
    ''' Keeps the current and previous period starts one and two years before the next period's
    ''' start; AddYears turns 29 February into 28 February in a non-leap year.
    ''' </summary>
    Private Sub NextFyStart_ValueChanged(sender As Object, e As EventArgs) Handles NextFyStart.ValueChanged
        Dim date2 As Date = NextFyStart.Value
        StartDate.Value = date2.AddYears(-1)
        PreFyStart.Value = date2.AddYears(-2)
    End Sub

    ''' <summary>
    ''' Does the same for the end dates and relabels the generate button with the current period's
    ''' end date.
    ''' </summary>
    Private Sub NextFyEnd_ValueChanged(sender As Object, e As EventArgs) Handles NextFyEnd.ValueChanged
        Dim date2 As Date = NextFyEnd.Value
        EndDate.Value = date2.AddYears(-1)
        PreFyEnd.Value = date2.AddYears(-2)
        PandLPreviousPeriod.Text = "Generate Closing Balances as of - " + EndDate.Text
    End Sub
End Class
End Namespace
