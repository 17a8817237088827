' Builds the trial balance, profit-and-loss and balance sheet views for the chosen branch and date
' range. SetTittle saves the report header row for the branch, then ClearTbl refills the trees
' and, for each checked option, reloads that report's table and calls its GetStart method.
' GetStart filters the company, title and financial-year bindings, and its ShowReport recomputes
' LedgerHeadTbl on the server. The recompute steps run in order: reset totals, post sums for the
' period, compute balances, replace nulls, then reload the ledger heads. Every step reads its
' connection string from Form1.DTConText, so all of them work on the same database.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class FinanceReportFrm
    Inherits System.Windows.Forms.Form

#Region "SetTittle"
    ''' <summary>
    ''' Any exception, including one from the report build in ClearTbl, ends here with a message,
    ''' and a failed update skips the report build.
    ''' </summary>
    Private Sub SetTittle()
        Try
            ' Every direct SqlConnection in this class uses this same string with Persist Security
            ' Info appended, while the table adapters use Form1.DTConText.Text unchanged.
            Dim connectionString As String = Form1.DTConText.Text + ";Persist Security Info=True"
            Using connection As New SqlConnection(connectionString)
                ' Only rows whose RptBranch matches the selected branch are updated; if no row
                ' matches, nothing is written, no error is raised, and the report build still
                ' runs.
                Dim query As String = "UPDATE ReportTittle SET RptTittle = @Title, RptDateFrmAndTo = @DateRange, ReportGeneratedAt = @GeneratedAt, " & _
                                      "OpeningBalance = @OpeningBalance WHERE RptBranch = @Branch"

                Using command As New SqlCommand(query, connection)
                    ' Add parameters
                    command.Parameters.AddWithValue("@Branch", BranchCombo.Text)
                    command.Parameters.AddWithValue("@Title", pvtittle.Text)
                    ' The range is stored as display text, each date in day-month-year form with
                    ' dashes, joined by " To ".
                    Dim dateRange As String = StartDate.Value.ToString("dd-MM-yyyy") & " To " & EndDate.Value.ToString("dd-MM-yyyy")
                    command.Parameters.AddWithValue("@DateRange", dateRange)
                    ' The generated-at and opening-balance columns are both written as 0 on every
                    ' save.
                    command.Parameters.AddWithValue("@GeneratedAt", 0)
                    command.Parameters.AddWithValue("@OpeningBalance", 0)
                    ' Open connection and execute command
                    connection.Open()
                    command.ExecuteNonQuery()
                End Using
            End Using
            ClearTbl()
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The chart's trees are refilled first; then each checked option refills its own report table
    ''' and builds its report.
    ''' </summary>
    Private Sub ClearTbl()
        LoadTrees()
        ' The three checks are separate If blocks, not an If/ElseIf chain, so every option that is
        ' checked builds its own report in turn.
        If TbRadio.Checked = True Then
            ' The adapter's connection is pointed at the current database before Fill, so the
            ' report table comes from the same source as the direct SQL updates.
            AccTBtblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.AccTBtblTableAdapter.Fill(DordaFenDBDataSet.AccTBtbl)
            TB_GetStart()
        End If
        If PLRadio.Checked = True Then
            PandLVerticalTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.PandLVerticalTBLTableAdapter.Fill(Me.DordaFenDBDataSet.PandLVerticalTBL)
            ' PL_GetStart never sets notelbl, so it is hidden here to clear any note left by an
            ' earlier trial balance or balance sheet run.
            notelbl.Visible = False
            PL_GetStart()
        End If
        If BSRadio.Checked = True Then
            BalanceSheetVerticalTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.BalanceSheetVerticalTBLTableAdapter.Fill(Me.DordaFenDBDataSet.BalanceSheetVerticalTBL)
            BS_GetStart()
        End If

    End Sub

#End Region
    ''' <summary>
    ''' Prepares the trial balance. It filters the bindings to the branch, looks up the financial
    ''' year that closed just before the start date, points the year-end balances at that year, and
    ''' then builds the report.
    ''' </summary>
    Private Sub TB_GetStart()
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        ' Invariant-culture month/day/year is the form DataView filter date literals between #
        ' signs expect, whatever the machine's regional settings are.
        Dim FromDate As String = StartDate.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        Dim ToDate As String = EndDate.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        If AllCheck.Checked = True Then
            ' A year matches when its NextFyYearStartDate equals the report start date. With
            ' AllCheck set, only years recorded under the branch name 'All' qualify.
            FinancialYearTBLBindingSource.Filter = "NextFyYearStartDate = #" & FromDate & "# AND Branch = 'All'"
        Else
            FinancialYearTBLBindingSource.Filter = "NextFyYearStartDate = #" & FromDate & "# AND Branch = '" & BranchCombo.Text & "'"
        End If

        ' The row count is read from the grid after the filter is applied. With no matching year,
        ' the year-end grid is filtered by a fixed ID in place of a real year and notelbl is
        ' shown. Otherwise, the first cell of the grid's current row supplies the FYID.
        If FinancialYearTBLDataGridView.RowCount = 0 Then
            YearEndBalanceTBLBindingSource.Filter = "FYID = 996688"
            notelbl.Visible = True
        Else
            Dim fyidvalue As Integer = FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value
            YearEndBalanceTBLBindingSource.Filter = "FYID = " & fyidvalue
            notelbl.Visible = False
        End If

        Panel2.Enabled = False
        Panel3.Enabled = False

        ' The P&L end date becomes the day before the report start, so a start on the first of a
        ' month gives the last day of the previous month.
        PandLEndDate.Value = StartDate.Value.AddDays(-1)

        TB_ShowReport()

    End Sub
    ''' <summary>
    ''' Does the same title and company setup as TB_GetStart but sets no financial-year or year-end
    ''' filter, so the P&amp;L carries no balances from earlier years.
    ''' </summary>
    Private Sub PL_GetStart()
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        Dim FromDate As String = StartDate.Value.ToString("MM/dd/yyyy")
        Dim ToDate As String = EndDate.Value.ToString("MM/dd/yyyy")

        Panel2.Enabled = False
        Panel3.Enabled = False

        PandLEndDate.Value = StartDate.Value.AddDays(-1)

        PL_ShowReport()

    End Sub

    ''' <summary>
    ''' Matches TB_GetStart step for step, including the previous-year lookup, but ends by building
    ''' the balance sheet.
    ''' </summary>
    Private Sub BS_GetStart()
        CompanyTBLBindingSource.Filter = "ComBranch = '" & BranchCombo.Text & "'"
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(DordaFenDBDataSet.ReportTittle)
        ReportTittleBindingSource.Filter = "RptBranch = '" & BranchCombo.Text & "'"

        Dim FromDate As String = StartDate.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        Dim ToDate As String = EndDate.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        If AllCheck.Checked = True Then
            FinancialYearTBLBindingSource.Filter = "NextFyYearStartDate = #" & FromDate & "# AND Branch = 'All'"
        Else
            FinancialYearTBLBindingSource.Filter = "NextFyYearStartDate = #" & FromDate & "# AND Branch = '" & BranchCombo.Text & "'"
        End If

        If FinancialYearTBLDataGridView.RowCount = 0 Then
            YearEndBalanceTBLBindingSource.Filter = "FYID = 996688"
            notelbl.Visible = True
        Else
            Dim fyidvalue As Integer = FinancialYearTBLDataGridView.CurrentRow.Cells(0).Value
            YearEndBalanceTBLBindingSource.Filter = "FYID = " & fyidvalue
            notelbl.Visible = False
        End If

        Panel2.Enabled = False
        Panel3.Enabled = False

        PandLEndDate.Value = StartDate.Value.AddDays(-1)

        BS_ShowReport()

    End Sub


    ''' <summary>
    ''' The order matters. The reset must come before posting, because ledgers with no entries in
    ''' the period are not touched by Section3Posting and keep the zeros it leaves. Balances are
    ''' only computed after the totals are posted. Each step catches its own errors and only shows a
    ''' message, so later steps still run on whatever values remain.
    ''' </summary>
    Private Sub TB_ShowReport()
        MakeAllField0()
        Section3Posting()
        ' Clearing Inventory after posting but before balances are computed means the trial
        ' balance always shows Inventory at zero, whatever entries it had in the period.
        TB_MakeInventoryLedger0()
        CalculateDRandCR()
        MakeNullOrEmptyFields()
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        ' Rows titled 'List All' are left out of the ledger grid, and so also out of the
        ' previous-year additions.
        LedgerHeadTblBindingSource.Filter = "LED_TITTLE <> 'List All'"

        ' Previous-year closing balances are added onto the freshly loaded grid values, so this
        ' must run after the Fill above.
        TB_AddfrompreviousFY()

        ScrollTreeViewNodes()
    End Sub
    Private Sub PL_ShowReport()
        MakeAllField0()
        Section3Posting()
        CalculateDRandCR()
        MakeNullOrEmptyFields()
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        LedgerHeadTblBindingSource.Filter = "LED_TITTLE <> 'List All'"

        ' AddNew appends a blank P&L row. The code relies on SelectNewRow leaving that row as the
        ' grid's current row, because the heading text and colours are applied to CurrentRow.
        SelectNewRow(PandLVerticalTBLDataGridView, PandLVerticalTBLBindingSource.AddNew())
        Dim newRow As DataGridViewRow = PandLVerticalTBLDataGridView.CurrentRow
        newRow.Cells(2).Value = "DIRECT INCOME / REVENUE"
        newRow.DefaultCellStyle.BackColor = Color.Teal
        newRow.DefaultCellStyle.ForeColor = Color.White

        ScrollTreeViewNodes2()
    End Sub
    Private Sub BS_ShowReport()
        MakeAllField0()
        Section3Posting()
        CalculateDRandCR()
        MakeNullOrEmptyFields()
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.LedgerHeadTblTableAdapter.Fill(DordaFenDBDataSet.LedgerHeadTbl)
        LedgerHeadTblBindingSource.Filter = "LED_TITTLE <> 'List All'"

        TB_AddfrompreviousFY()

        ScrollTreeViewNodes6()
    End Sub

    ''' <summary>
    ''' Adds each ledger's previous-year closing balance into its amount in the ledger grid. Ledger
    ''' name (ledger column 0) is compared as text with year-end column 3. On a match, year-end
    ''' column 5 is added to ledger column 2, so 1500 plus a closing balance of 250 gives 1750. Only
    ''' the first matching year-end row counts, because of the Exit For.
    ''' </summary>
    Private Sub TB_AddfrompreviousFY()
        ' A missing current row means no financial year matched the start date, so there is
        ' nothing to carry forward.
        If FinancialYearTBLDataGridView.CurrentRow Is Nothing Then Exit Sub

        For Each currentRow As DataGridViewRow In LedgerHeadTblDataGridView.Rows
            If currentRow.IsNewRow Then Continue For
            Dim currentValue As Object = currentRow.Cells(0).Value
            If currentValue Is Nothing Then Continue For

            For Each row As DataGridViewRow In YearEndBalanceTBLDataGridView.Rows
                If row.IsNewRow Then Continue For
                Dim value1 As Object = row.Cells(3).Value
                If value1 Is Nothing Then Continue For

                ' Compare values from both DataGridViews
                If currentValue.ToString() = value1.ToString() Then
                    Dim existingValue As Decimal = 0D
                    Dim yearendvalue As Decimal = 0D

                    ' If the text does not parse, TryParse leaves that value at 0, so an
                    ' unreadable amount adds nothing instead of stopping the loop.
                    Decimal.TryParse(currentRow.Cells(2).Value, existingValue)
                    Decimal.TryParse(row.Cells(5).Value, yearendvalue)

                    currentRow.Cells(2).Value = existingValue + yearendvalue

                    Exit For
                End If
            Next
        Next
    End Sub


    ''' <summary>
    ''' Zeroes the debit, credit and balance totals of every ledger head in one transaction. On
    ''' failure, the transaction is rolled back and a message is shown, but nothing is rethrown to
    ''' the caller.
    ''' </summary>
    Private Sub MakeAllField0()
        Dim connectionstring As String = Form1.DTConText.Text + ";Persist Security Info=True"
        Using connection As New SqlConnection(connectionstring)
            connection.Open()
            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    Using command As New SqlCommand()
                        command.Connection = connection
                        command.Transaction = transaction
                        command.CommandType = CommandType.Text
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

                    transaction.Commit()
                Catch ex As Exception
                    transaction.Rollback()
                    MessageBox.Show("Error 1 : " & ex.Message)
                End Try
            End Using
        End Using
    End Sub

    Private Sub Section3Posting()
        Dim startDateValue As String = StartDate.Value.ToString("yyyy-MM-dd")
        Dim endDateValue As String = EndDate.Value.ToString("yyyy-MM-dd")
        Dim branch As String

        If AllCheck.Checked = True Then
            branch = "" ' If "All" is checked, leave the Branch empty
        Else
            branch = BranchCombo.Text ' If not, set it to the received branch value
        End If

        Dim query As String = "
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
            Using connection As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                Using command As New SqlCommand(query, connection)
                    command.Parameters.AddWithValue("@Start", startDateValue)
                    command.Parameters.AddWithValue("@End", endDateValue)
                    If Not AllCheck.Checked Then command.Parameters.AddWithValue("@Branch", branch)
                    connection.Open()
                    command.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("Error: 2  " & ex.Message, "Database Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Zeroes only the ledger named 'Inventory', in a transaction, with the same
    ''' rollback-and-message handling as MakeAllField0.
    ''' </summary>
    Private Sub TB_MakeInventoryLedger0()
        Dim connectionstring As String = Form1.DTConText.Text + ";Persist Security Info=True"
        Using connection As New SqlConnection(connectionstring)
            connection.Open()
            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    Using command As New SqlCommand()
                        command.Connection = connection
                        command.Transaction = transaction
                        command.CommandType = CommandType.Text
                        command.CommandTimeout = 0
                        command.CommandText = "
                    SET NOCOUNT ON;

                    UPDATE LedgerHeadTbl WITH (TABLOCK)
                    SET
                        TotalDebit = 0,
                        TotalCredit = 0,
                        LedStatementBalance = 0
                    WHERE LedName = 'Inventory';
                    "
                        command.ExecuteNonQuery()
                    End Using

                    transaction.Commit()
                Catch ex As Exception
                    transaction.Rollback()
                    MessageBox.Show("Error 3 : " & ex.Message)
                End Try
            End Using
        End Using
    End Sub



    ''' <summary>
    ''' Balance is debit minus credit, with nulls counted as zero. Debit 800 and credit 300 give
    ''' 500, and a credit-heavy ledger comes out negative. The wait cursor is reset on both the
    ''' success path and the error path.
    ''' </summary>
    Private Sub CalculateDRandCR()
        Dim query As String = "
        UPDATE LedgerHeadTbl 
        SET LedStatementBalance = ISNULL(TotalDebit, 0) - ISNULL(TotalCredit, 0)
    "
        Dim connectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"
        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand(query, connection)
                Try
                    ' Set CommandTimeout to 0 to remove the time limit
                    command.CommandTimeout = 0

                    connection.Open()
                    Me.Cursor = Cursors.WaitCursor
                    command.ExecuteNonQuery()
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Error: 4 " & ex.Message)
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Replaces remaining null totals or balances with 0 on any row that has one. Because
    ''' CalculateDRandCR already treats nulls as zero, every balance it wrote is set, and only null
    ''' debit or credit columns are left for this step to fix.
    ''' </summary>
    Private Sub MakeNullOrEmptyFields()
        Using sqlCon As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            Dim strQuery As String = "
            UPDATE LedgerHeadTbl
            SET 
                TotalDebit = ISNULL(NULLIF(TotalDebit, ''), 0),
                TotalCredit = ISNULL(NULLIF(TotalCredit, ''), 0),
                LedStatementBalance = ISNULL(NULLIF(LedStatementBalance, ''), 0)
            WHERE 
                (TotalDebit IS NULL OR TotalDebit = '') OR 
                (TotalCredit IS NULL OR TotalCredit = '') OR 
                (LedStatementBalance IS NULL OR LedStatementBalance = '')"
            Using sqlComd As New SqlCommand(strQuery, sqlCon)
                Try
                    ' Set CommandTimeout to 0 to remove the time limit
                    sqlComd.CommandTimeout = 0
                    sqlCon.Open()
                    Me.Cursor = Cursors.WaitCursor

                    ' Execute the update query
                    sqlComd.ExecuteNonQuery()

                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Error: 5 " & ex.Message)
                End Try
            End Using
        End Using
    End Sub

End Class
End Namespace
