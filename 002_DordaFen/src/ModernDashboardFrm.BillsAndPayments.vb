' Drives the statement-of-accounts drill-down (account list, then one account's aging breakdown,
' then its bills for one band or all bands), the shared date-period and payment filters, the
' payment metric labels and grouped payment grid, and statement printing. The fields
' detailStatementAccount, detailStatementBand, showingStatementBills and visibleStatementBills
' record which statement level is showing. The virtual bill grid reads them, the back button reads
' them, and CaptureStatementOutput reads them when building the printout. On the payment side,
' paymentRows and expandedKinds feed FillPaymentGrid, and ClearFigures empties paymentRows
' whenever the figures go stale.
Imports System.Drawing.Printing
Imports System.Globalization

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits Form

#Region "Statement of accounts"

#Region "Aging breakdown"

    ''' <summary>
    ''' Needs detailStatementAccount and currentStatement to be set, because both are dereferenced
    ''' here. Clearing the band and the bills flag makes the next back press leave the account. It
    ''' also means a printout from this level lists the account's bills for all aging periods.
    ''' </summary>
    Private Sub ShowStatementBreakdown()
        detailStatementBand = Nothing
        showingStatementBills = False
        StatementDetailBackButton.Text = "‹  All accounts"
        StatementDetailScopeLabel.Text = "Aging breakdown · " & StatementAmount(detailStatementAccount.Balance)
        StatementDetailGrid.Visible = False
        StatementBreakdownGrid.Rows.Clear()

        ' One row per band name, so detailStatementAccount.Bands must hold at least
        ' StatementBandNames.Length values.
        For band As Integer = 0 To StatementBandNames.Length - 1
            StatementBreakdownGrid.Rows.Add(StatementBandNames(band), detailStatementAccount.Bands(band).ToString(currentStatement.NumberPattern))
        Next

        StatementBreakdownGrid.Visible = True
        StatementAllBillsButton.Visible = True
        StatementBreakdownGrid.Focus()
    End Sub

#End Region

#Region "Bills"

    ''' <summary>
    ''' A band of Nothing selects every bill. The filtered list is cached in visibleStatementBills,
    ''' and the grid is virtual: it only gets a row count here and pulls cell text through
    ''' StatementBillValue. For example, three matching bills give "… · 3 bills · Outstanding …",
    ''' and exactly one gives "bill".
    ''' </summary>
    Private Sub ShowStatementBills(band As Integer?)
        detailStatementBand = band
        showingStatementBills = True
        visibleStatementBills = detailStatementAccount.Bills.Where(Function(bill) Not band.HasValue OrElse bill.Band = band.Value).ToList()
        Dim scope = If(band.HasValue, StatementBandNames(band.Value), "All aging periods")
        StatementDetailScopeLabel.Text = $"{scope} · {visibleStatementBills.Count:N0} {If(visibleStatementBills.Count = 1, "bill", "bills")} · Outstanding {StatementAmount(visibleStatementBills.Sum(Function(bill) bill.Outstanding))}"
        StatementDetailBackButton.Text = "‹  Aging breakdown"
        StatementAllBillsButton.Visible = False
        StatementBreakdownGrid.Visible = False
        ' The row count comes from the same list that StatementBillValue indexes. Invalidate makes
        ' the grid ask for values again, since a new filter can keep the same count but hold
        ' different bills.
        StatementDetailGrid.RowCount = visibleStatementBills.Count
        StatementDetailGrid.Visible = True
        StatementDetailGrid.Invalidate()

        ' Scrolling to row 0 is skipped when there are no rows or none are displayed, because the
        ' index would be out of range.
        If visibleStatementBills.Count > 0 AndAlso StatementDetailGrid.DisplayedRowCount(False) > 0 Then
            StatementDetailGrid.FirstDisplayedScrollingRowIndex = 0
        End If

        StatementDetailGrid.Focus()
    End Sub

    ''' <summary>
    ''' The guard drops requests for rows beyond the cached list, which can happen after
    ''' BackToStatement clears it. Columns 0 to 7 must match the designer order of
    ''' StatementDetailGrid.
    ''' </summary>
    Private Sub StatementBillValue(sender As Object, e As DataGridViewCellValueEventArgs) Handles StatementDetailGrid.CellValueNeeded
        If currentStatement Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= visibleStatementBills.Count Then
            Return
        End If

        Dim bill = visibleStatementBills(e.RowIndex)

        Select Case e.ColumnIndex
            ' The date is formatted without an explicit culture, so month names follow the current
            ' culture, unlike DateCaption.
            Case 0 : e.Value = bill.BillDate.ToString("dd MMM yyyy")
            Case 1 : e.Value = bill.Voucher & " · " & bill.Number
            ' The reference is appended only when present, so bills without one show just the
            ' branch.
            Case 2 : e.Value = If(String.IsNullOrEmpty(bill.Reference), bill.Branch, bill.Branch & " · " & bill.Reference)
            Case 3 : e.Value = bill.Amount.ToString(currentStatement.NumberPattern)
            Case 4 : e.Value = bill.Settled.ToString(currentStatement.NumberPattern)
            Case 5 : e.Value = bill.Outstanding.ToString(currentStatement.NumberPattern)
            Case 6 : e.Value = bill.Status
            Case 7 : e.Value = bill.Days & " days · " & bill.AgeLabel
        End Select
    End Sub

    ''' <summary>
    ''' The button is shown only on the breakdown level, and passing Nothing lists bills from every
    ''' band.
    ''' </summary>
    Private Sub ViewStatementBills() Handles StatementAllBillsButton.Click
        If detailStatementAccount IsNot Nothing AndAlso CanUseStatement() Then
            ShowStatementBills(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Back is two-level. From the bills it returns to the breakdown of the same account. From the
    ''' breakdown it drops the account, which also makes CaptureStatementOutput switch to the
    ''' aging-analysis layout.
    ''' </summary>
    Private Sub BackToStatement() Handles StatementDetailBackButton.Click
        If Not CanUseStatement() Then Return

        If showingStatementBills Then
            ShowStatementBreakdown()
        Else
            detailStatementAccount = Nothing
            detailStatementBand = Nothing
            ' Emptying the cache keeps late CellValueNeeded calls from serving the previous
            ' account's bills.
            visibleStatementBills.Clear()
            StatementDetailPanel.Visible = False
            StatementGrid.Visible = True
            SetStatementDetailLayout(False)
            UpdateStatementHint()
            SetStatementActions()
            StatementGrid.Focus()
        End If
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' The message goes to both views' status labels, so switching views shows the same text.
    ''' </summary>
    Private Sub ShowStatus(message As String)
        StatusLabel.Text = message
        PaymentStatusLabel.Text = message
    End Sub

    ''' <summary>
    ''' Uses the invariant culture, so month abbreviations stay English whatever the user's locale.
    ''' A single-day range shows one date; otherwise it shows "start – end".
    ''' </summary>
    Private Function DateCaption() As String
        Dim first = startDay.ToString("d MMM yyyy", CultureInfo.InvariantCulture)
        Return If(startDay = endDay, first, first & " – " & endDay.ToString("d MMM yyyy", CultureInfo.InvariantCulture))
    End Function

    ''' <summary>
    ''' The period comes from the button's Tag. Last7Days covers today plus the six previous days,
    ''' which is seven days inclusive. ThisMonth runs to the day before the first of next month, and
    ''' PreviousMonth ends the day before this month's first. "CustomDates", or any other tag,
    ''' leaves startDay and endDay unchanged and only reveals the custom range panels.
    ''' </summary>
    Private Sub SetPeriod(button As Button)
        Dim today = Date.Today
        Dim firstOfMonth = New Date(today.Year, today.Month, 1)
        Dim period As String = CStr(button.Tag)

        Select Case period
            Case "Today"
                startDay = today : endDay = today
            Case "Yesterday"
                startDay = today.AddDays(-1) : endDay = startDay
            Case "Last7Days"
                startDay = today.AddDays(-6) : endDay = today
            Case "ThisMonth"
                startDay = firstOfMonth : endDay = firstOfMonth.AddMonths(1).AddDays(-1)
            Case "PreviousMonth"
                startDay = firstOfMonth.AddMonths(-1) : endDay = firstOfMonth.AddDays(-1)
        End Select

        ' Buttons in both period strips are restyled by Tag, so the summary and payment views
        ' always highlight the same period. Color.Empty returns the unselected buttons to their
        ' default colours.
        For Each item In PeriodStrip.Controls.OfType(Of Button)().Concat(PaymentPeriodStrip.Controls.OfType(Of Button)())
            Dim selected = Object.Equals(item.Tag, period)
            item.BackColor = If(selected, Brand, Color.Empty)
            item.ForeColor = If(selected, Color.White, Color.Empty)
            item.FlatAppearance.MouseOverBackColor = If(selected, Brand, Color.Empty)
            item.FlatAppearance.MouseDownBackColor = If(selected, Brand, Color.Empty)
        Next

        CustomRangePanel.Visible = period = "CustomDates"
        PaymentCustomRangePanel.Visible = period = "CustomDates"

        ' Assigning these pickers raises ValueChanged, and SyncDatePickers then copies the values
        ' into the payment pickers.
        FromPicker.Value = startDay
        ToPicker.Value = endDay
        RangeLabel.Text = DateCaption()
        PaymentRangeLabel.Text = RangeLabel.Text
    End Sub

    ''' <summary>
    ''' Keeps each summary picker paired with its payment counterpart. Setting the other picker
    ''' raises its own ValueChanged, and the inequality check ends that echo after one round.
    ''' </summary>
    Private Sub SyncDatePickers(sender As Object, e As EventArgs) Handles FromPicker.ValueChanged, PaymentFromPicker.ValueChanged, ToPicker.ValueChanged, PaymentToPicker.ValueChanged
        Dim changed As DateTimePicker = CType(sender, DateTimePicker)
        ' FromPicker pairs with PaymentFromPicker and ToPicker with PaymentToPicker. Any sender
        ' that is not a From picker is treated as a To picker.
        Dim other As DateTimePicker = If(changed Is FromPicker OrElse changed Is PaymentFromPicker, If(changed Is FromPicker, PaymentFromPicker, FromPicker), If(changed Is ToPicker, PaymentToPicker, ToPicker))

        If other IsNot Nothing AndAlso other.Value <> changed.Value Then
            other.Value = changed.Value
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both filter lists while keeping the previous choice. The shift is matched by Id and
    ''' the user by name, and index 0 is always the "All" entry. A choice that no longer exists
    ''' gives FindIndex or IndexOf a result of -1, which +1 turns into "All". The selections are
    ''' read before Clear, which discards them.
    ''' </summary>
    Private Sub SetPaymentOptions(shifts As List(Of DashboardShift), users As List(Of String))
        Dim selectedShift As DashboardShift = TryCast(ShiftCombo.SelectedItem, DashboardShift)
        Dim selectedUser As String = If(UserCombo.SelectedIndex > 0, CStr(UserCombo.SelectedItem), Nothing)
        ' The flag silences PaymentFilterChanged while the lists are refilled, and Finally resets
        ' it even if filling throws.
        updatingControls = True

        Try
            ShiftCombo.Items.Clear()
            ShiftCombo.Items.Add("All shifts")

            For Each shift In shifts
                ShiftCombo.Items.Add(shift)
            Next

            Dim selectedIndex = shifts.FindIndex(Function(shift) selectedShift IsNot Nothing AndAlso shift.Id = selectedShift.Id)
            ShiftCombo.SelectedIndex = selectedIndex + 1

            UserCombo.Items.Clear()
            UserCombo.Items.Add("All users")
            UserCombo.Items.AddRange(users.ToArray())
            UserCombo.SelectedIndex = users.IndexOf(selectedUser) + 1
        Finally
            updatingControls = False
        End Try
    End Sub

    ''' <summary>
    ''' A filter change does not query again. It blanks the figures and asks the user to apply the
    ''' filters, so stale totals are never shown against new filters.
    ''' </summary>
    Private Sub PaymentFilterChanged(sender As Object, e As EventArgs) Handles ShiftCombo.SelectedIndexChanged, UserCombo.SelectedIndexChanged
        If Not (ready AndAlso PaymentView) OrElse updatingControls Then
            Return
        End If

        ClearFigures()
        ShowStatus("Apply filters to view payments.")
    End Sub

    ''' <summary>
    ''' Uses the numberPattern field with the current culture's separators.
    ''' </summary>
    Private Function MoneyNumber(amount As Decimal) As String
        Return amount.ToString(numberPattern, CultureInfo.CurrentCulture)
    End Function

    Private Function MoneyAmount(amount As Decimal) As String
        ' Trim removes the joining space when there is no currency symbol.
        Return (moneySymbol & " " & MoneyNumber(amount)).Trim()
    End Function

    ''' <summary>
    ''' Puts the dash placeholder in both views' metric labels and resets the captions to the
    ''' current period. Setting paymentRows to Nothing makes FillPaymentGrid render nothing until
    ''' new rows arrive.
    ''' </summary>
    Private Sub ClearFigures()
        For Each metric In {NetValue, SalesValue, ReturnsValue, PaymentNetValue, PaymentSalesValue, PaymentReturnsValue}
            metric.Text = "—"
        Next

        NetDetail.Text = DateCaption() & " · Sales − Sales Return"
        PaymentNetDetail.Text = NetDetail.Text
        ChartSubtitle.Text = DateCaption()
        paymentRows = Nothing
        PaymentAccountsGrid.Rows.Clear()
        PaymentSalesPie.SetSales(Nothing, AddressOf MoneyAmount)
        RenderSummaryVisuals(Nothing, startDay, endDay)
    End Sub

    ''' <summary>
    ''' Writes only to the labels of the active view. For example, sales of 1,000 and returns of 150
    ''' show a net of 850.
    ''' </summary>
    Private Sub SetFigures(sales As Decimal, returns As Decimal)
        Dim netValueLabel = If(PaymentView, PaymentNetValue, NetValue)
        Dim salesValueLabel = If(PaymentView, PaymentSalesValue, SalesValue)
        Dim returnsValueLabel = If(PaymentView, PaymentReturnsValue, ReturnsValue)

        netValueLabel.Text = MoneyAmount(sales - returns)
        salesValueLabel.Text = MoneyAmount(sales)
        returnsValueLabel.Text = MoneyAmount(returns)
    End Sub

    ''' <summary>
    ''' Shrinks a metric label's font until its text fits. It works only on labels registered in
    ''' metricFonts, which supplies each label's full-size font. For example, a 20 pt default with
    ''' 150 px available and 220 px measured gives 20×150/220 ≈ 13.64, which is floored to half
    ''' points as 13.5 pt, with a floor of 8 pt.
    ''' </summary>
    Private Sub FitMetric(sender As Object, e As EventArgs) Handles NetValue.SizeChanged, NetValue.TextChanged, SalesValue.SizeChanged, SalesValue.TextChanged, ReturnsValue.SizeChanged, ReturnsValue.TextChanged, PaymentNetValue.SizeChanged, PaymentNetValue.TextChanged, PaymentSalesValue.SizeChanged, PaymentSalesValue.TextChanged, PaymentReturnsValue.SizeChanged, PaymentReturnsValue.TextChanged, StatementTotalLabel.SizeChanged, StatementTotalLabel.TextChanged, StatementCountLabel.SizeChanged, StatementCountLabel.TextChanged, StatementOver120Label.SizeChanged, StatementOver120Label.TextChanged
        Dim metric = CType(sender, Label)
        Dim defaultFont As Font = Nothing

        If Not metricFonts.TryGetValue(metric, defaultFont) OrElse metric.ClientSize.Width < 1 Then
            Return
        End If

        ' The padding and a 4 px allowance are taken off. The minimum of 1 keeps the ratio below
        ' from dividing by zero or going negative.
        Dim available = Math.Max(1, metric.ClientSize.Width - metric.Padding.Horizontal - 4)
        Dim measured = TextRenderer.MeasureText(metric.Text, defaultFont).Width
        Dim size = defaultFont.SizeInPoints

        If measured > available Then
            size = Math.Max(8.0F, CSng(Math.Floor(size * available / measured * 2.0F) / 2.0F))
        End If

        Dim previous = metric.Font
        ' Returns early when the size already matches, so no Font is created or swapped
        ' needlessly.
        If Math.Abs(previous.SizeInPoints - size) < 0.01F Then Return
        metric.Font = If(size = defaultFont.SizeInPoints, defaultFont, New Font(defaultFont.FontFamily, size, defaultFont.Style))

        ' The default font is shared through metricFonts and must stay alive. Only fonts created
        ' by this method are disposed, once the label no longer uses them.
        If previous IsNot defaultFont Then
            previous.Dispose()
        End If
    End Sub

    Private Sub TogglePaymentRows(sender As Object, e As DataGridViewCellEventArgs) Handles PaymentAccountsGrid.CellClick
        ' Header clicks arrive with row index -1 and are ignored.
        If e.RowIndex >= 0 Then
            TogglePaymentGroup(e.RowIndex)
        End If
    End Sub

    Private Sub PaymentGridKeyDown(sender As Object, e As KeyEventArgs) Handles PaymentAccountsGrid.KeyDown
        If (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space) AndAlso PaymentAccountsGrid.CurrentCell IsNot Nothing Then
            ' Suppressing the key stops Enter from also moving the grid to the next row.
            e.SuppressKeyPress = True
            TogglePaymentGroup(PaymentAccountsGrid.CurrentCell.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Only group rows that have accounts carry their kind in Tag, so clicks on account rows, empty
    ''' groups and the total row do nothing. Expanding or collapsing changes only the rows below the
    ''' group, so the same index still points at the group row after the rebuild.
    ''' </summary>
    Private Sub TogglePaymentGroup(index As Integer)
        Dim kind = TryCast(PaymentAccountsGrid.Rows(index).Tag, String)
        If kind Is Nothing Then Return

        ' Remove returning False means the group was collapsed, so it gets expanded.
        If Not expandedKinds.Remove(kind) Then
            expandedKinds.Add(kind)
        End If

        FillPaymentGrid()
        PaymentAccountsGrid.CurrentCell = PaymentAccountsGrid.Rows(index).Cells(0)
    End Sub

    ''' <summary>
    ''' Builds one group row per entry of PaymentKinds, in that order, each summing transactions,
    ''' sales, returns and net. Expanded groups are followed by indented per-account rows.
    ''' paymentRows must contain exactly one row with Kind "Total", or Single throws.
    ''' </summary>
    Private Sub FillPaymentGrid()
        PaymentAccountsGrid.Rows.Clear()
        If paymentRows Is Nothing Then Return
        Dim totals(PaymentKinds.Length - 1) As Decimal

        For kindIndex As Integer = 0 To PaymentKinds.Length - 1
            Dim kind = PaymentKinds(kindIndex)
            Dim rows = paymentRows.Where(Function(row) row.Kind = kind).ToList()
            Dim sales = rows.Sum(Function(row) row.Sales)
            totals(kindIndex) = sales
            Dim returns = rows.Sum(Function(row) row.Returns)
            ' Groups with no accounts get no arrow and no Tag, so they cannot be toggled.
            Dim markerText = If(rows.Count = 0, "", If(expandedKinds.Contains(kind), "▾  ", "▸  "))
            Dim groupRowIndex = PaymentAccountsGrid.Rows.Add(markerText & kind & " total", rows.Sum(Function(row) row.Transactions), MoneyAmount(sales), MoneyAmount(returns), MoneyAmount(sales - returns))
            Dim groupRow = PaymentAccountsGrid.Rows(groupRowIndex)

            If rows.Count > 0 Then
                groupRow.Tag = kind
            End If

            If expandedKinds.Contains(kind) Then
                For Each row In rows
                    PaymentAccountsGrid.Rows.Add("     " & row.Account, row.Transactions, MoneyAmount(row.Sales), MoneyAmount(row.Returns), MoneyAmount(row.Sales - row.Returns))
                Next
            End If
        Next

        Dim combined = paymentRows.Single(Function(row) row.Kind = "Total")
        ' The grand total is taken from the "Total" row rather than by adding up the groups.
        PaymentAccountsGrid.Rows.Add("Total", combined.Transactions, MoneyAmount(combined.Sales), MoneyAmount(combined.Returns), MoneyAmount(combined.Sales - combined.Returns))
        PaymentAccountsGrid.ClearSelection()
        ' The pie receives the per-kind sales in PaymentKinds order.
        PaymentSalesPie.SetSales(totals, AddressOf MoneyAmount)
    End Sub

    ''' <summary>
    ''' Builds the printable table from the current view. With no account open it lists
    ''' visibleStatementAccounts as an aging analysis. With an account open it lists that account's
    ''' bills, filtered by detailStatementBand. Money columns are typed Decimal so they can be
    ''' summed into the totals row, and Days is typed Integer.
    ''' </summary>
    Private Function CaptureStatementOutput() As StatementOutput
        Dim output As New StatementOutput()
        output.AmountFormat = currentStatement.NumberPattern
        Dim heading As New List(Of String) From {currentStatement.CompanyName, currentStatement.CompanyAddress}
        Dim accountStatement = detailStatementAccount
        Dim columnNames As String()
        Dim firstMoneyColumn As Integer
        Dim lastMoneyColumn As Integer

        If accountStatement Is Nothing Then
            heading.Add("Aging analysis")
            columnNames = {"Account / Party", "Employee", "Balance"}.Concat(StatementBandNames).ToArray()
            ' Eight widths and a last money column of 7 assume three fixed columns plus five band
            ' names.
            output.Widths = {25, 14, 12, 9, 9, 9, 10, 12}
            firstMoneyColumn = 2
            lastMoneyColumn = 7
        Else
            heading.Add("Statement of Account — " & accountStatement.Name)
            columnNames = {"Date", "Voucher", "Voucher no.", "Branch", "Reference", "Bill amount", "Settled", "Outstanding", "Status", "Days", "Aging period"}
            output.Widths = {9, 10, 9, 10, 10, 10, 9, 11, 8, 4, 10}
            firstMoneyColumn = 5
            lastMoneyColumn = 7
        End If

        heading.Add(appliedStatementCaption)
        heading.Add("Amounts in " & currentStatement.MoneySymbol)

        If accountStatement IsNot Nothing Then
            heading.Add(If(detailStatementBand.HasValue, StatementBandNames(detailStatementBand.Value), "All aging periods"))
        ElseIf statementAgeBand >= 0 Then
            heading.Add("Accounts with balances in " & StatementBandNames(statementAgeBand))
        End If

        ' Blank heading lines, such as an empty address or caption, are dropped.
        output.Headings = heading.Where(Function(line) Not String.IsNullOrWhiteSpace(line)).ToArray()

        For index As Integer = 0 To columnNames.Length - 1
            Dim columnType As Type

            If index >= firstMoneyColumn AndAlso index <= lastMoneyColumn Then
                columnType = GetType(Decimal)
            ElseIf columnNames(index) = "Days" Then
                columnType = GetType(Integer)
            Else
                columnType = GetType(String)
            End If

            output.Table.Columns.Add(columnNames(index), columnType)
        Next

        If accountStatement Is Nothing Then
            For Each account In visibleStatementAccounts
                output.Table.Rows.Add(New Object() {account.Name, account.Employee, account.Balance}.Concat(account.Bands.Cast(Of Object)()).ToArray())
            Next
        Else
            For Each bill In accountStatement.Bills
                If detailStatementBand.HasValue AndAlso detailStatementBand.Value <> bill.Band Then Continue For
                ' The printout uses a sortable yyyy-MM-dd date, unlike the on-screen format.
                output.Table.Rows.Add(bill.BillDate.ToString("yyyy-MM-dd"), bill.Voucher, bill.Number, bill.Branch, bill.Reference, bill.Amount, bill.Settled, bill.Outstanding, bill.Status, bill.Days, bill.AgeLabel)
            Next
        End If

        ' Only "Total" and the money columns are filled; the other cells stay Nothing. In the bill
        ' layout, columns 5 to 7 (Bill amount, Settled, Outstanding) are summed.
        output.Totals = New Object(columnNames.Length - 1) {}
        output.Totals(0) = "Total"

        For moneyColumn As Integer = firstMoneyColumn To lastMoneyColumn
            output.Totals(moneyColumn) = output.Table.AsEnumerable().Sum(Function(row) CDec(row(moneyColumn)))
        Next

        CaptureStatementOutput = output
    End Function

    ''' <summary>
    ''' Remembers the statement before the modal dialog opens. If the statement was replaced or
    ''' became unusable while the dialog was open, printing is abandoned.
    ''' </summary>
    Private Sub PrintStatement(sender As Object, e As EventArgs) Handles StatementPrintButton.Click
        If Not CanUseStatement() Then Return
        Dim printedStatement = currentStatement

        Try
            Using document As New PrintDocument(), dialog As New PrintDialog()
                Dim printout As StatementOutput
                Dim pagePrinter As New StatementPagePrinter()
                document.DocumentName = "Statement of Accounts"
                document.DefaultPageSettings.Landscape = True
                ' Margins are in hundredths of an inch, so each side gets 0.45 inch.
                document.DefaultPageSettings.Margins = New Margins(45, 45, 45, 45)
                dialog.Document = document
                dialog.UseEXDialog = True

                If dialog.ShowDialog(Me) <> DialogResult.OK OrElse Not CanUseStatement() OrElse currentStatement IsNot printedStatement Then
                    Return
                End If

                ' The output is captured only after the dialog closes, so it matches the view at
                ' print time. Row and Page are reset so that StatementPagePrinter starts
                ' paginating from the first row.
                printout = CaptureStatementOutput()
                pagePrinter.Output = printout
                pagePrinter.Row = 0
                pagePrinter.Page = 0
                AddHandler document.PrintPage, AddressOf pagePrinter.Print
                document.Print()
            End Using
        Catch ex As Exception
            ' Any failure in the dialog, capture or print is reported to the user instead of
            ' escaping the click handler.
            MessageBox.Show(Me, ex.Message, "Print statement", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
End Namespace
