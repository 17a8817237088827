' Builds an account statement on the reconciliation form and keeps a panel of reconciliation
' totals in step with the grid. AllBranch picks a row set from StatusCombo, sums every earlier row
' into the opening balance in OpBal, and sums rows after EndDate into pdcLBL. It then fills,
' filters and sorts the grid, writes a running balance into column 14, and hands off to
' CalcStatement, which colours rows and formats totaldr, totalcr, openingg and bal. Edits to
' OpBal, ActualBankStatementBalance or grid columns 0, 12 and 13 go through
' RequestReconciliationTotalsRefresh. That method queues one UpdateReconciliationTotals run per
' burst of events. Every method here assumes column 0 holds the status text, 12 the debit, 13 the
' credit and 14 the running balance.
Imports System.Globalization
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three status blocks are separate Ifs rather than ElseIf, but StatusCombo.Text holds only
    ''' one value, so at most one runs; any other text leaves the grid and labels as they were. Each
    ''' block has its own Try, so a failed query or conversion shows a message and skips
    ''' CalcStatement for that run.
    ''' </summary>
    Private Sub AllBranch()
        If StatusCombo.Text = "All" Then
            Try

                ' SQL BETWEEN includes both ends, so the opening range has to stop on the day
                ' before StartDate, or rows dated StartDate would be counted twice, once in the
                ' opening balance and again in the grid.
                Dim mindayvalue As Date = StartDate.Value.AddDays(-1)
                StartDateMin1.Value = mindayvalue
                Dim totD As Decimal = 0.0
                Dim totC As Decimal = 0.0


                'SELECT OPENING BALANCE TILL LAST DAY

                Using conn = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conn.Open()

                    ' SUM over no matching rows still returns one row, with NULLs, so the IsDBNull
                    ' checks below turn an account with no history into zero totals.
                    Using cmd As New SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedDate BETWEEN @from AND @to", conn)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@from", VeryOldDate.Value)
                        cmd.Parameters.AddWithValue("@to", StartDateMin1.Value)

                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If reader.Read() Then
                                ' GetDecimal expects LedDr and LedCr to come back as a SQL decimal
                                ' type; any other type raises an exception that ends up in this
                                ' block's Catch.
                                totD = If(IsDBNull(reader(0)), 0D, reader.GetDecimal(0))
                                totC = If(IsDBNull(reader(1)), 0D, reader.GetDecimal(1))
                            End If
                        End Using
                    End Using

                End Using

                ' The balance is debit minus credit: 1500 debited and 400 credited before
                ' StartDate gives 1100, and a credit-heavy account gives a negative figure.
                ' Setting OpBal.Text also raises its TextChanged event, which asks for a totals
                ' refresh.
                Dim openBal = totD - totC
                ' ToString uses the current culture, and the later CDbl(OpBal.Text) and
                ' ReadReconciliationAmount calls read it back under the same culture.
                OpBal.Text = openBal.ToString()


                'END SELECT OPENING BALANCE TILL LAST DAY

                pdcpicker.Value = EndDate.Value.AddDays(10000)
                ' Together with pdcpicker set 10000 days past EndDate, this start at midnight of
                ' the following day makes the next query cover every row dated after the statement
                ' period. For example, EndDate 31 March gives a range from 1 April to roughly 27
                ' years later.
                pdcpickerstart.Value = EndDate.Value.Date.AddDays(1)

                'pDC

                Dim totDpdc As Decimal = 0.0
                Dim totCpdc As Decimal = 0.0


                'SELECT PDC

                Using conn = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conn.Open()

                    Using cmd As New SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedDate BETWEEN @from AND @to", conn)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@from", pdcpickerstart.Value)
                        cmd.Parameters.AddWithValue("@to", pdcpicker.Value)

                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If reader.Read() Then
                                totDpdc = If(IsDBNull(reader(0)), 0D, reader.GetDecimal(0))
                                totCpdc = If(IsDBNull(reader(1)), 0D, reader.GetDecimal(1))
                            End If
                        End Using
                    End Using

                    ' The later rows are netted the same way as the opening balance: debits minus
                    ' credits.
                    Dim pdcBal = totDpdc - totCpdc
                    Dim formatString2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    ' The format specifier comes straight from MdiMainFrm.ComDesimalPlsTextBox,
                    ' and group separators are stripped afterwards. With "N2" in en-US, 12345.5
                    ' becomes "12,345.50" and then "12345.50".
                    Dim pdcformatted As String = String.Format(formatString2, pdcBal).Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, "")
                    pdcLBL.Text = pdcformatted

                End Using
                'End SELECT PDC

                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ' All three branches make this same Fill call with the account name and the
                ' StartDate and EndDate values. The row set therefore only differs by status
                ' through the BindingSource filter below.
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, StartDate.Value, EndDate.Value)

                ' Doubling single quotes escapes them inside the DataView filter's string literal,
                ' so an account named Lee's Store becomes 'Lee''s Store' instead of ending the
                ' literal early.
                Dim filterAccountName As String = AccountNameLBL.Text.Replace("'", "''")
                LedgerMainTBLBindingSource.Filter = $"LedDate >= '{StartDate.Text}' AND LedDate <= '{EndDate.Text}' AND LedLedgerName = '{filterAccountName}'"

                ' The running balance below follows display order, so the choice of sort column (1
                ' when CheckBox3 is ticked, otherwise 3) decides how the balance accumulates row
                ' by row.
                Dim sortDirection As Integer = If(CheckBox3.Checked = True, 1, 3)
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(sortDirection), ListSortDirection.Ascending)


                ' Label2 serves as the running accumulator: it starts at the opening balance and,
                ' after the loop, holds the closing balance that CalcStatement copies into bal.
                Label2.Text = CDbl(OpBal.Text)
                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows

                    ' The placeholder row for new entries has no ledger data and would otherwise
                    ' get a balance written into it.
                    If row.IsNewRow Then Continue For

                    row.Cells(14).Value = "0"

                    ' Each row adds its debit and subtracts its credit from the previous balance.
                    ' Starting from 100, a row with debit 50 gives 150, and a following row with
                    ' credit 30 gives 120; each result is stored in that row's column 14.
                    Label2.Text = CDbl(Label2.Text) + Val(row.Cells(12).Value) - Val(row.Cells(13).Value)

                    row.Cells(14).Value = Label2.Text
                Next row
                ' CalcStatement reads OpBal and the final Label2, so it has to run after the loop
                ' above.
                CalcStatement()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If

        ''''''''''''''''''''''''''''''''M STARTSQLEDITOR

        If StatusCombo.Text = "Reconciled" Then
            ' Matches the "All" branch step for step, except both sums count only rows whose
            ' LedReconStatus equals 'Reconciled'. The opening balance is therefore the reconciled
            ' position before StartDate.
            Try

                Dim mindayvalue As Date = StartDate.Value.AddDays(-1)
                StartDateMin1.Value = mindayvalue
                Dim totD As Decimal = 0.0
                Dim totC As Decimal = 0.0


                'SELECT OPENING BALANCE TILL LAST DAY

                Using conn = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conn.Open()
                    ' Only reconciled history before StartDate feeds the opening balance here.
                    Using cmd As New SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedReconStatus = @status AND LedDate BETWEEN @from AND @to", conn)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@status", "Reconciled")
                        cmd.Parameters.AddWithValue("@from", VeryOldDate.Value)
                        cmd.Parameters.AddWithValue("@to", StartDateMin1.Value)

                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If reader.Read() Then
                                totD = If(IsDBNull(reader(0)), 0D, reader.GetDecimal(0))
                                totC = If(IsDBNull(reader(1)), 0D, reader.GetDecimal(1))
                            End If
                        End Using
                    End Using

                End Using

                Dim openBal = totD - totC
                OpBal.Text = openBal.ToString()


                'END SELECT OPENING BALANCE TILL LAST DAY

                pdcpicker.Value = EndDate.Value.AddDays(10000)
                pdcpickerstart.Value = EndDate.Value.Date.AddDays(1)

                'pDC

                Dim totDpdc As Decimal = 0.0
                Dim totCpdc As Decimal = 0.0


                'SELECT PDC

                Using conn = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conn.Open()

                    Using cmd As New SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND LedReconStatus = @status AND LedDate BETWEEN @from AND @to", conn)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@status", "Reconciled")
                        cmd.Parameters.AddWithValue("@from", pdcpickerstart.Value)
                        cmd.Parameters.AddWithValue("@to", pdcpicker.Value)

                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If reader.Read() Then
                                totDpdc = If(IsDBNull(reader(0)), 0D, reader.GetDecimal(0))
                                totCpdc = If(IsDBNull(reader(1)), 0D, reader.GetDecimal(1))
                            End If
                        End Using
                    End Using

                    Dim pdcBal = totDpdc - totCpdc
                    Dim formatString2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    Dim pdcformatted As String = String.Format(formatString2, pdcBal).Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, "")
                    pdcLBL.Text = pdcformatted

                End Using
                'End SELECT PDC

                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, StartDate.Value, EndDate.Value)

                Dim filterAccountName As String = AccountNameLBL.Text.Replace("'", "''")
                ' The grid's own status condition lives only in this filter, because the Fill call
                ' loads every status.
                LedgerMainTBLBindingSource.Filter = $"LedDate >= '{StartDate.Text}' AND LedDate <= '{EndDate.Text}' AND LedLedgerName = '{filterAccountName}' and LedReconStatus = 'Reconciled'"

                Dim sortDirection As Integer = If(CheckBox3.Checked = True, 1, 3)
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(sortDirection), ListSortDirection.Ascending)


                Label2.Text = CDbl(OpBal.Text)
                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows

                    If row.IsNewRow Then Continue For

                    row.Cells(14).Value = "0"

                    Label2.Text = CDbl(Label2.Text) + Val(row.Cells(12).Value) - Val(row.Cells(13).Value)

                    row.Cells(14).Value = Label2.Text
                Next row
                CalcStatement()

            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If


        ' For unreconciled rows, both the SQL queries and the grid filter test IS NULL explicitly.
        ' A plain <> 'Reconciled' evaluates to unknown for NULL status and would drop rows that
        ' were never marked at all.
        If StatusCombo.Text = "Not Reconciled" Then
            Try

                Dim mindayvalue As Date = StartDate.Value.AddDays(-1)
                StartDateMin1.Value = mindayvalue
                Dim totD As Decimal = 0.0  ' Opening D
                Dim totC As Decimal = 0.0  ' Opening C


                'SELECT OPENING BALANCE TILL LAST DAY

                Using conn = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conn.Open()

                    ' Rows with no status are grouped with any status other than 'Reconciled' when
                    ' forming the unreconciled opening balance.
                    Using cmd As New SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND (LedReconStatus IS NULL OR LedReconStatus <> @status) AND LedDate BETWEEN @from AND @to", conn)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@status", "Reconciled")
                        cmd.Parameters.AddWithValue("@from", VeryOldDate.Value)
                        cmd.Parameters.AddWithValue("@to", StartDateMin1.Value)

                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If reader.Read() Then
                                totD = If(IsDBNull(reader(0)), 0D, reader.GetDecimal(0))
                                totC = If(IsDBNull(reader(1)), 0D, reader.GetDecimal(1))
                            End If
                        End Using
                    End Using

                End Using

                Dim openBal = totD - totC
                OpBal.Text = openBal.ToString()


                'END SELECT OPENING BALANCE TILL LAST DAY

                pdcpicker.Value = EndDate.Value.AddDays(10000)
                pdcpickerstart.Value = EndDate.Value.Date.AddDays(1)

                'pDC

                Dim totDpdc As Decimal = 0.0
                Dim totCpdc As Decimal = 0.0


                'SELECT PDC

                Using conn = New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                    conn.Open()

                    Using cmd As New SqlCommand("SELECT SUM(LedDr), SUM(LedCr) FROM LedgerMainTBL WHERE LedLedgerName = @name AND (LedReconStatus IS NULL OR LedReconStatus <> @status) AND LedDate BETWEEN @from AND @to", conn)
                        cmd.Parameters.AddWithValue("@name", AccountNameLBL.Text)
                        cmd.Parameters.AddWithValue("@status", "Reconciled")
                        cmd.Parameters.AddWithValue("@from", pdcpickerstart.Value)
                        cmd.Parameters.AddWithValue("@to", pdcpicker.Value)

                        Using reader As SqlDataReader = cmd.ExecuteReader()
                            If reader.Read() Then
                                totDpdc = If(IsDBNull(reader(0)), 0D, reader.GetDecimal(0))
                                totCpdc = If(IsDBNull(reader(1)), 0D, reader.GetDecimal(1))
                            End If
                        End Using
                    End Using

                    Dim pdcBal = totDpdc - totCpdc
                    Dim formatString2 As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
                    Dim pdcformatted As String = String.Format(formatString2, pdcBal).Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, "")
                    pdcLBL.Text = pdcformatted

                End Using
                'End SELECT PDC


                Me.LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.LedgerMainTBLTableAdapter.FillByLedLedgerNameLedDateRange(Me.DordaFenDBDataSet.LedgerMainTBL, AccountNameLBL.Text, StartDate.Value, EndDate.Value)

                Dim filterAccountName As String = AccountNameLBL.Text.Replace("'", "''")
                ' The DataView expression repeats the NULL test for the same reason as the SQL:
                ' LedReconStatus <> 'Reconciled' alone does not match rows with no status.
                LedgerMainTBLBindingSource.Filter = $"LedDate >= '{StartDate.Text}' AND LedDate <= '{EndDate.Text}' AND LedLedgerName = '{filterAccountName}' AND (LedReconStatus IS NULL OR LedReconStatus <> 'Reconciled')"

                Dim sortDirection As Integer = If(CheckBox3.Checked = True, 1, 3)
                LedgerMainTBLDataGridView.Sort(LedgerMainTBLDataGridView.Columns(sortDirection), ListSortDirection.Ascending)



                Label2.Text = CDbl(OpBal.Text)
                For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows

                    If row.IsNewRow Then Continue For

                    row.Cells(14).Value = "0"

                    Label2.Text = CDbl(Label2.Text) + Val(row.Cells(12).Value) - Val(row.Cells(13).Value)

                    row.Cells(14).Value = Label2.Text
                Next row


                CalcStatement()


            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Switches the view from the report to the grid and colours each row by whether it has a
    ''' debit. It totals columns 12 and 13, copies the opening and closing balances into openingg
    ''' and bal, and formats all four with the decimal format from MdiMainFrm.
    ''' </summary>
    Private Sub CalcStatement()
        LedgerMainTBLDataGridView.Visible = True
        ReportViewer1.Visible = False
        LedgerMainTBLDataGridView.Dock = DockStyle.Fill

        Button4.Enabled = True

        ' An error anywhere in the colouring loop jumps straight to ErrorHandler, so the remaining
        ' rows stay uncoloured but the totals below are still computed.
        On Error GoTo ErrorHandler
        Dim CustomerCode As Integer = 0

        For CustomerCode = 0 To LedgerMainTBLDataGridView.RowCount - 1

            ' "Customer" matches this condition and the next one; the second block runs last and
            ' wins. Cash and Bank rows with zero debit turn LavenderBlush, while Customer and
            ' Supplier rows with zero debit turn LightCyan.
            If cashorbanktxt.Text = "Cash" Or cashorbanktxt.Text = "Bank" Or cashorbanktxt.Text = "Customer" Then
                If Val(LedgerMainTBLDataGridView.Rows(CustomerCode).Cells(12).Value) = 0 Then
                    LedgerMainTBLDataGridView.Rows(CustomerCode).DefaultCellStyle.BackColor = Color.LavenderBlush
                Else
                    LedgerMainTBLDataGridView.Rows(CustomerCode).DefaultCellStyle.BackColor = Color.LightCyan
                End If
            End If

            If cashorbanktxt.Text = "Supplier" Or cashorbanktxt.Text = "Customer" Then
                If Val(LedgerMainTBLDataGridView.Rows(CustomerCode).Cells(12).Value) = 0 Then
                    LedgerMainTBLDataGridView.Rows(CustomerCode).DefaultCellStyle.BackColor = Color.LightCyan
                Else
                    LedgerMainTBLDataGridView.Rows(CustomerCode).DefaultCellStyle.BackColor = Color.LavenderBlush
                End If
            End If

        Next CustomerCode
ErrorHandler:

        openingg.Text = OpBal.Text


        ' sumdr is a String, so each += goes through late-bound Visual Basic addition of the text
        ' and the cell value; with numeric cells this adds numerically and stores the sum back as
        ' text.
        Dim sumdr As String = 0
        For CustomerCode = 0 To LedgerMainTBLDataGridView.RowCount - 1
            sumdr += LedgerMainTBLDataGridView.Rows(CustomerCode).Cells(12).Value
        Next CustomerCode
        totaldr.Text = sumdr


        Dim sumcr As String = 0
        For CustomerCode = 0 To LedgerMainTBLDataGridView.RowCount - 1
            sumcr += LedgerMainTBLDataGridView.Rows(CustomerCode).Cells(13).Value
        Next CustomerCode
        totalcr.Text = sumcr


        ' Label2 still holds the closing running balance left by AllBranch's loop.
        bal.Text = CDbl(Label2.Text)


        ' Each total is converted to Double, formatted with the user's specifier and stripped of
        ' group separators. With "N3", 1234.5 shows as "1234.500".
        Dim formatString As String = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        Dim formatted As String = String.Format(formatString, CDbl(totaldr.Text))
        totaldr.Text = formatted.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        formatted = String.Format(formatString, CDbl(totalcr.Text))
        totalcr.Text = formatted.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        formatted = String.Format(formatString, CDbl(openingg.Text))
        openingg.Text = formatted.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        formatted = String.Format(formatString, CDbl(bal.Text))
        bal.Text = formatted.Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' The handler only disables the timer, so each enable produces a single Tick.
    ''' </summary>
    Private Sub DashBordCalcTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DashBordCalcTimer.Tick
        DashBordCalcTimer.Enabled = False

    End Sub

    ''' <summary>
    ''' Turns a grid cell or text box value into a Decimal without throwing. Nothing, DBNull and
    ''' unparseable text all give 0, and the current culture is tried before the invariant one.
    ''' Parentheses and a trailing sign both mean negative, so "(1,250.00)" and "1250-" each give
    ''' -1250 under en-US. A currency symbol is not in the allowed styles, so text carrying one
    ''' reads as 0.
    ''' </summary>
    Private Shared Function ReadReconciliationAmount(ByVal value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        ' Converting with the current culture keeps a Decimal cell value in the same notation as
        ' the first parse attempt.
        Dim text = Convert.ToString(value, CultureInfo.CurrentCulture)
        Dim parsedValue As Decimal
        Dim styles = NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or
                     NumberStyles.AllowLeadingSign Or NumberStyles.AllowTrailingSign Or
                     NumberStyles.AllowParentheses Or NumberStyles.AllowDecimalPoint Or
                     NumberStyles.AllowThousands

        If Decimal.TryParse(text, styles, CultureInfo.CurrentCulture, parsedValue) _
            OrElse Decimal.TryParse(text, styles, CultureInfo.InvariantCulture, parsedValue) Then
            Return parsedValue
        End If

        Return 0D
    End Function

    ''' <summary>
    ''' Blank format text falls back to "N2". Stripping group separators keeps the output readable
    ''' again by ReadReconciliationAmount and consistent with the other totals on the form.
    ''' </summary>
    Private Function FormatReconciliationAmount(ByVal amount As Decimal) As String
        Dim decimalFormat = MdiMainFrm.ComDesimalPlsTextBox.Text
        If String.IsNullOrWhiteSpace(decimalFormat) Then decimalFormat = "N2"

        Dim formatString = "{0:" & decimalFormat & "}"
        Return String.Format(CultureInfo.CurrentCulture, formatString, amount).Replace(CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
    End Function

    ''' <summary>
    ''' Recomputes the reconciliation panel from the rows currently shown. Cleared amounts come only
    ''' from rows whose column 0 reads "Reconciled", in any letter case. For example, opening 1000,
    ''' debits 500 (300 cleared) and credits 200 (all cleared) give an ERP closing of 1300 and a
    ''' cleared balance of 1100; a bank balance of 1100 then shows a difference of 0.
    ''' </summary>
    Private Sub UpdateReconciliationTotals()
        ' Does nothing while reconciliationTotalsReady is False or after the form is disposed,
        ' because the controls it writes to may not hold usable values then.
        If Not reconciliationTotalsReady OrElse Me.IsDisposed Then Return

        Dim openingBalance = ReadReconciliationAmount(OpBal.Text)
        Dim totalDebits = 0D
        Dim totalCredits = 0D
        Dim clearedDebits = 0D
        Dim clearedCredits = 0D

        For Each row As DataGridViewRow In LedgerMainTBLDataGridView.Rows
            If row.IsNewRow Then Continue For

            Dim debitValue = ReadReconciliationAmount(row.Cells(12).Value)
            Dim creditValue = ReadReconciliationAmount(row.Cells(13).Value)

            totalDebits += debitValue
            totalCredits += creditValue

            ' Convert.ToString turns an empty status cell into an empty string, so such rows count
            ' toward the totals but not toward the cleared amounts.
            If String.Equals(Convert.ToString(row.Cells(0).Value), "Reconciled", StringComparison.OrdinalIgnoreCase) Then
                clearedDebits += debitValue
                clearedCredits += creditValue
            End If
        Next

        Dim erpClosingBalance = openingBalance + totalDebits - totalCredits
        Dim calculatedClearedBalance = openingBalance + clearedDebits - clearedCredits
        ' An empty or unreadable bank balance counts as 0, which makes Difference equal the
        ' cleared balance.
        Dim actualBankBalance = ReadReconciliationAmount(ActualBankStatementBalance.Text)

        ERPOpeningBalance.Text = FormatReconciliationAmount(openingBalance)
        TotalERPDebits.Text = FormatReconciliationAmount(totalDebits)
        TotalERPCredits.Text = FormatReconciliationAmount(totalCredits)
        ' Visual Basic names are case-insensitive, so the local erpClosingBalance hides the
        ' ERPClosingBalance control; Me. is what reaches the label. The same applies to
        ' CalculatedClearedBalance below.
        Me.ERPClosingBalance.Text = FormatReconciliationAmount(erpClosingBalance)
        ClearedDebitsTicked.Text = FormatReconciliationAmount(clearedDebits)
        ClearedCreditsTicked.Text = FormatReconciliationAmount(clearedCredits)
        Me.CalculatedClearedBalance.Text = FormatReconciliationAmount(calculatedClearedBalance)
        Difference.Text = FormatReconciliationAmount(calculatedClearedBalance - actualBankBalance)
    End Sub

    ''' <summary>
    ''' Merges bursts of change events into one recalculation. A rebind can raise
    ''' DataBindingComplete and many CellValueChanged events, but only the first call queues an
    ''' update until the queued call runs.
    ''' </summary>
    Private Sub RequestReconciliationTotalsRefresh()
        If Not reconciliationTotalsReady OrElse Me.IsDisposed OrElse Me.Disposing Then Return

        ' BeginInvoke needs a window handle, so before the handle exists the totals are updated
        ' immediately instead.
        If Not Me.IsHandleCreated Then
            UpdateReconciliationTotals()
            Return
        End If

        If reconciliationTotalsRefreshPending Then Return

        reconciliationTotalsRefreshPending = True
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             ' The pending flag is cleared before the update, so a
                                             ' change made during the recalculation can still
                                             ' queue another one.
                                             reconciliationTotalsRefreshPending = False
                                             UpdateReconciliationTotals()
                                         End Sub))
    End Sub

    Private Sub ReconciliationBalanceInputs_TextChanged(sender As Object, e As EventArgs) _
        Handles OpBal.TextChanged, ActualBankStatementBalance.TextChanged
        RequestReconciliationTotalsRefresh()
    End Sub

    ''' <summary>
    ''' Rewrites a readable balance in the shared display format when focus leaves the box, for
    ''' example "1,250.5" becomes "1250.50" with "N2". Unreadable text stays as typed. The rewrite
    ''' raises TextChanged, which triggers a refresh.
    ''' </summary>
    Private Sub ActualBankStatementBalance_Leave(sender As Object, e As EventArgs) _
        Handles ActualBankStatementBalance.Leave
        Dim value As Decimal
        Dim styles = NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or
                     NumberStyles.AllowLeadingSign Or NumberStyles.AllowTrailingSign Or
                     NumberStyles.AllowParentheses Or NumberStyles.AllowDecimalPoint Or
                     NumberStyles.AllowThousands

        If Decimal.TryParse(ActualBankStatementBalance.Text, styles, CultureInfo.CurrentCulture, value) _
            OrElse Decimal.TryParse(ActualBankStatementBalance.Text, styles, CultureInfo.InvariantCulture, value) Then
            ActualBankStatementBalance.Text = FormatReconciliationAmount(value)
        End If
    End Sub

    Private Sub LedgerMainTBLDataGridView_ReconciliationCellValueChanged(sender As Object, e As DataGridViewCellEventArgs) _
        Handles LedgerMainTBLDataGridView.CellValueChanged
        ' Row index -1 is the header row. Only the status column and the two amount columns affect
        ' the totals.
        If e.RowIndex >= 0 AndAlso (e.ColumnIndex = 0 OrElse
                                   e.ColumnIndex = 12 OrElse e.ColumnIndex = 13) Then
            RequestReconciliationTotalsRefresh()
        End If
    End Sub

    Private Sub LedgerMainTBLDataGridView_ReconciliationDataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) _
        Handles LedgerMainTBLDataGridView.DataBindingComplete
        ' Single-item changes are skipped here; resets, additions and removals from a rebind
        ' request a full recalculation.
        If e.ListChangedType <> ListChangedType.ItemChanged Then
            RequestReconciliationTotalsRefresh()
        End If
    End Sub

    Private Sub LedgerMainTBLDataGridView_CellClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles LedgerMainTBLDataGridView.CellClick
        ' Clicking column 1 or 2 enters edit mode at once, and the True argument selects the
        ' cell's existing text.
        If e.RowIndex >= 0 AndAlso (e.ColumnIndex = 1 OrElse e.ColumnIndex = 2) Then
            LedgerMainTBLDataGridView.BeginEdit(True)
        End If
    End Sub

End Class
End Namespace
