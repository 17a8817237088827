' Hosts the sales dashboard inside an MDI workspace, recolours its controls from the workspace
' background, and runs the account statement view on virtual-mode grids. When the form is parented
' to an MdiClient it takes that client's colour, derives ink, muted, accent and line colours, and
' pushes them to every panel, including the statement controls. Board loads and statement loads
' each keep one current token source in a field, and a newer load cancels the older one. The
' statement view reads shared fields (currentStatement, visibleStatementAccounts,
' detailStatementAccount, statementAgeBand and statementRequest). FilterStatementAccounts rebuilds
' the visible list that CellValueNeeded reads. Every user action first passes CanUseStatement and
' ends with SetStatementActions, which enables or disables controls to match the new state.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Security
Imports System.Threading
Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits Form

#Region "Fields"
    ''' <summary>
    ''' Set only while the form sits in an MdiClient; because it is WithEvents, assigning it also
    ''' subscribes MatchWorkspaceColor to that client's BackColorChanged. It is cleared on dispose.
    ''' </summary>
    Private WithEvents workspace As MdiClient
    Private WithEvents loginBranchLabel As Label
    Private WithEvents statementUserLabel As Label
    Private WithEvents statementConnectionText As TextBox
#End Region

    Private ReadOnly Property PaymentView As Boolean
        Get
            Return DashboardTabs.SelectedTab Is PaymentModePage
        End Get
    End Property

    ''' <summary>
    ''' Re-parenting to anything other than an MdiClient sets workspace to Nothing, which detaches
    ''' the colour handler but leaves the current colours and docking as they are.
    ''' </summary>
    Private Sub AttachWorkspace() Handles Me.ParentChanged
        workspace = TryCast(Me.Parent, MdiClient)
        If workspace Is Nothing Then Return
        Me.Dock = DockStyle.Fill
        MatchWorkspaceColor()
    End Sub

    Private Sub MatchWorkspaceColor() Handles workspace.BackColorChanged
        BackColor = workspace.BackColor
        ' Weighted brightness with weights per thousand, compared against 128 × 1000. For example,
        ' (40,40,40) gives 40000 and counts as dark, while mid-grey (128,128,128) gives exactly
        ' 128000, is not below the threshold and counts as light.
        Dim dark As Boolean =
            299 * BackColor.R + 587 * BackColor.G + 114 * BackColor.B < 128000
        plotInk = If(dark, Color.White, Me.ForeColor)
        plotMuted = If(dark, Color.WhiteSmoke, MutedText)
        plotAccent = If(dark, Color.FromArgb(255, 218, 238), Brand)
        ' Grid lines and rules sit 22% of the way from the background toward the ink, so they stay
        ' faint on both light and dark backgrounds.
        plotLine = BlendColors(BackColor, plotInk, 0.22)
        SalesSummaryPage.BackColor = BackColor
        PaymentModePage.BackColor = BackColor
        PeriodStrip.ForeColor = plotInk
        PaymentPeriodStrip.ForeColor = plotInk
        For Each combo As DashboardFilterComboBox In New DashboardFilterComboBox() {
            BranchCombo, PaymentBranchCombo, ShiftCombo, UserCombo}
            combo.BackColor = BackColor
            combo.ForeColor = plotInk
        Next
        For Each label As Label In New Label() {FromLabel, ToLabel,
            RangeLabel, ShiftLabel, UserLabel, SalesTitle, SalesValue,
            ReturnsTitle, ReturnsValue, ChartTitle, RankingTitle,
            PaymentFromLabel, PaymentToLabel, PaymentRangeLabel,
            PaymentSalesTitle, PaymentSalesValue, PaymentReturnsTitle,
            PaymentReturnsValue}
            label.ForeColor = plotInk
        Next
        For Each label As Label In New Label() {StatusLabel,
            PaymentStatusLabel, ChartSubtitle, RankingSubtitle,
            PaymentSubtitle}
            label.ForeColor = plotMuted
        Next
        PaymentTitle.ForeColor = plotAccent
        BestDayLabel.ForeColor = plotAccent
        BestDayRule.BackColor = plotLine
        For Each button As Button In New Button() {PreviousDaysButton, NextDaysButton}
            button.BackColor = BackColor
            button.ForeColor = plotAccent
            button.FlatAppearance.MouseOverBackColor = BlendColors(BackColor, plotInk, 0.1)
            button.FlatAppearance.MouseDownBackColor = plotLine
        Next
        PaymentAccountsGrid.BackgroundColor = BackColor
        PaymentAccountsGrid.DefaultCellStyle.BackColor = BackColor
        PaymentAccountsGrid.DefaultCellStyle.ForeColor = plotInk
        PaymentAccountsGrid.GridColor = plotLine
        PaymentSalesPie.ForeColor = plotInk
        ' This must run after the plot colours above are assigned, because the statement styling
        ' reads plotInk, plotMuted and plotLine.
        MatchStatementColors()
        Me.Invalidate(True)
    End Sub

    ''' <summary>
    ''' Linear blend per channel; the result is always opaque. Converting the ink channel to Integer
    ''' lets the difference go negative when the ink is darker than the background. Example:
    ''' background 0, ink 255, fraction 0.22 gives 56.1, which CInt rounds to 56. A fraction between
    ''' 0 and 1 keeps each channel within 0–255.
    ''' </summary>
    Private Shared Function BlendColors(ByVal background As Color,
                                        ByVal ink As Color,
                                        ByVal fraction As Double) As Color
        Return Color.FromArgb(
            CInt(background.R + (CInt(ink.R) - background.R) * fraction),
            CInt(background.G + (CInt(ink.G) - background.G) * fraction),
            CInt(background.B + (CInt(ink.B) - background.B) * fraction))
    End Function

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' The designer skips this block, so the designer never selects a period or switches grids
        ' to virtual mode.
        If (Not Me.DesignMode AndAlso (LicenseManager.UsageMode <> LicenseUsageMode.Designtime)) Then
            ' Default to the latest seven days and let the employee adjust it.
            SetPeriod(Last7DaysButton)
            StatementAsAtPicker.MaxDate = Date.Today
            StatementAsAtPicker.Value = Date.Today
            StatementSortCombo.SelectedIndex = 0
            ' In virtual mode the grids hold no rows of their own; they ask CellValueNeeded for
            ' each visible cell, so RowCount must always match the list being read.
            StatementGrid.VirtualMode = True
            StatementDetailGrid.VirtualMode = True
            ' With no statement loaded yet, this leaves the search, sort, band and export controls
            ' disabled.
            SetStatementActions()
        End If
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' Runs once the form is disposed. It cancels any board or statement load still running, so
    ''' late results are not published to disposed controls.
    ''' </summary>
    Private Sub StopRequest(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Me.Disposed
        loginBranchLabel = Nothing
        statementUserLabel = Nothing
        statementConnectionText = Nothing
        workspace = Nothing
        If request IsNot Nothing Then request.Cancel()
        If statementRequest IsNot Nothing Then statementRequest.Cancel()
        ' The dashboard owns these derived fonts and must release them.
        For Each metric As KeyValuePair(Of Label, Font) In metricFonts
            ' A label whose current font is still the stored font is skipped; only a font that
            ' differs from the stored value is disposed.
            If (metric.Key.Font Is metric.Value) Then Continue For
            metric.Key.Font.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Callers must pass the returned source back to FinishRead. Cancelling the previous source
    ''' makes any older load observe cancellation.
    ''' </summary>
    Private Function BeginRead() As CancellationTokenSource
        ' Only the latest board load may publish totals or ranking.
        If request IsNot Nothing Then request.Cancel()
        request = New CancellationTokenSource()
        Return request
    End Function

    Private Sub FinishRead(ByVal operation As CancellationTokenSource)
        ' Only the load that is still current clears the field, so a stale load finishing late
        ' does not forget the newer one. The source passed in is disposed either way.
        If request Is operation Then request = Nothing
        operation.Dispose()
    End Sub

    ''' <summary>
    ''' Both branch filters get the same item list. When switching is allowed, a default
    ''' BranchChoice leads the list. A name matching the login branch after trimming, ignoring case,
    ''' keeps the login label's exact text.
    ''' </summary>
    Private Sub SetBranchChoices(ByVal names As IEnumerable(Of String),
        ByVal allowSwitch As Boolean)
        Dim loginBranch As String = loginBranchLabel.Text
        Dim choices As New List(Of BranchChoice)
        If allowSwitch Then choices.Add(New BranchChoice())
        For Each name As String In names
            Dim saved As Boolean =
                String.Equals(name.Trim(), loginBranch.Trim(), StringComparison.OrdinalIgnoreCase)
            choices.Add(New BranchChoice With {.Name =
                If(saved, loginBranch, name)})
        Next
        ' FindIndex returns -1 when no choice reports the current session; assigning -1 below
        ' leaves the combo with no selection and disabled.
        Dim sessionIndex As Integer = choices.FindIndex(
            Function(choice As BranchChoice) choice.IsCurrentSession)
        For Each filter As DashboardFilterComboBox In {BranchCombo, PaymentBranchCombo}
            ' EndUpdate sits in Finally so the combo repaints even if filling or selecting throws.
            filter.BeginUpdate()
            Try
                filter.Items.Clear()
                filter.Items.AddRange(choices.ToArray())
                filter.SelectedIndex = sessionIndex
                filter.Enabled = allowSwitch AndAlso sessionIndex >= 0
            Finally
                filter.EndUpdate()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Three messages: a permission change also marks the board not ready and locks both branch
    ''' filters; a configuration error shows its own message; anything else gets a generic retry
    ''' prompt.
    ''' </summary>
    Private Sub ShowReadError(ByVal ex As Exception)
        ' Say plainly when the board opened from a stale screen permission.
        If TypeOf ex Is UnauthorizedAccessException Then
            ready = False
            BranchCombo.Enabled = False
            PaymentBranchCombo.Enabled = False
            ShowStatus(
                "Sales access or branch has changed. Click here to check " &
                "your ERP session.")
        ElseIf TypeOf ex Is DashboardConfigurationException Then
            ShowStatus(ex.Message)
        Else
            ShowStatus(
                "Unable to load sales data. Check the ERP connection and " &
                "click here to retry.")
        End If
    End Sub

#Region "Account Statement"
    Private Sub ResetStatementSession()
        ' Cancelling does not clear statementRequest, so SetStatementActions at the end still
        ' treats the view as loading while the field is set.
        If statementRequest IsNot Nothing Then statementRequest.Cancel()
        availableStatementChoices = Nothing
        loadedStatementSession = Nothing
        ClearStatementReport()
        ' -1 means no age band is selected, which is the All button.
        statementAgeBand = -1
        StatementSearchBox.Clear()
        StatementPartySearchBox.Clear()
        StatementBranchCombo.Items.Clear()
        StatementEmployeeCombo.Items.Clear()
        StatementStatusLabel.Text = ""
        SetStatementActions()
    End Sub

    ''' <summary>
    ''' Returns to an empty summary. Zero row counts stop the virtual grids from requesting values,
    ''' and SetStatementDetailLayout(False) restores the filter rows if the detail view was open.
    ''' </summary>
    Private Sub ClearStatementReport()
        currentStatement = Nothing
        detailStatementAccount = Nothing
        detailStatementBand = Nothing
        visibleStatementAccounts.Clear()
        visibleStatementBills.Clear()
        StatementGrid.RowCount = 0
        StatementDetailGrid.RowCount = 0
        StatementBreakdownGrid.Rows.Clear()
        StatementDetailPanel.Visible = False
        StatementGrid.Visible = True
        SetStatementDetailLayout(False)
        StatementCurrencyLabel.Text = ""
        StatementDetailTitle.Text = ""
        StatementDetailScopeLabel.Text = ""
        StatementTotalLabel.Text = "—"
        StatementCountLabel.Text = "—"
        StatementOver120Label.Text = "—"
    End Sub

    ''' <summary>
    ''' Clearing the items also clears the selection. The login branch is selected only if a branch
    ''' name matches it ignoring case; otherwise no branch is selected here. The employee filter
    ''' always starts at "All employees".
    ''' </summary>
    Private Sub PopulateStatementChoices(ByVal choices As StatementChoices)
        StatementBranchCombo.Items.Clear()
        If choices.MaySwitch Then _
            StatementBranchCombo.Items.Add(New BranchChoice())
        For Each branch As String In choices.Branches
            Dim index As Integer = StatementBranchCombo.Items.Add(New BranchChoice() With {.Name = branch})
            If String.Equals(branch, choices.LoginBranch, StringComparison.OrdinalIgnoreCase) Then _
                StatementBranchCombo.SelectedIndex = index
        Next
        StatementEmployeeCombo.Items.Clear()
        StatementEmployeeCombo.Items.Add("All employees")
        For Each employee As String In choices.Employees
            StatementEmployeeCombo.Items.Add(employee)
        Next
        StatementEmployeeCombo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The caption has the form "Customers · branch · employee · As at" followed by the date as dd
    ''' MMM yyyy; the combo items appear through their ToString. Besides being shown as status text,
    ''' it works as a fingerprint: UpdateStatementHint compares it with the applied caption to
    ''' detect unapplied filter changes.
    ''' </summary>
    Private Function StatementFilterCaption() As String
        Return String.Format("{0} · {1} · {2} · As at {3:dd MMM yyyy}",
            If(statementIsSupplier, "Suppliers", "Customers"),
            StatementBranchCombo.SelectedItem,
            StatementEmployeeCombo.SelectedItem,
            StatementAsAtPicker.Value)
    End Function

    Private Function CanUseStatement() As Boolean
        ' Nothing can act without a loaded report or while a statement load is pending.
        If currentStatement Is Nothing OrElse statementRequest IsNot Nothing Then Return False
        Try
            CheckStatementSession()
            Return True
        Catch ex As UnauthorizedAccessException
            ResetStatementSession()
            StatementStatusLabel.Text = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Source of truth for the statement controls, derived from four fields. Loading disables
    ''' everything; the detail view (an account is open) disables the scope, search and band
    ''' controls. Export is available from the detail view, or from the summary only when at least
    ''' one account is visible.
    ''' </summary>
    Private Sub SetStatementActions()
        Dim loading As Boolean = (statementRequest IsNot Nothing)
        Dim atSummary As Boolean = (detailStatementAccount Is Nothing)
        Dim chooseScope As Boolean =
            (Not loading AndAlso atSummary AndAlso availableStatementChoices IsNot Nothing)
        StatementCustomersButton.Enabled = Not loading AndAlso atSummary
        StatementSuppliersButton.Enabled = Not loading AndAlso atSummary
        ' AndAlso short-circuits, so MaySwitch is read only when choices exist.
        StatementBranchCombo.Enabled = chooseScope AndAlso availableStatementChoices.MaySwitch
        StatementEmployeeCombo.Enabled = chooseScope
        StatementAsAtPicker.Enabled = Not loading AndAlso atSummary
        StatementApplyButton.Enabled = Not loading AndAlso atSummary
        StatementSearchBox.Enabled = (Not loading AndAlso atSummary AndAlso currentStatement IsNot Nothing)
        StatementPartySearchBox.Enabled = StatementSearchBox.Enabled
        StatementSortCombo.Enabled = StatementSearchBox.Enabled
        Dim exportAvailable As Boolean = (Not loading AndAlso currentStatement IsNot Nothing AndAlso
            (Not atSummary OrElse visibleStatementAccounts.Count > 0))
        StatementPrintButton.Enabled = exportAvailable
        StatementExcelButton.Enabled = exportAvailable
        For Each band As Button In StatementAgeButtons()
            band.Enabled = (Not loading AndAlso atSummary AndAlso currentStatement IsNot Nothing)
        Next
        StyleStatementSelectors()
    End Sub

    ''' <summary>
    ''' The order is significant: position 0 is All, and positions 1–5 map to Bands(0)–Bands(4) via
    ''' index - 1.
    ''' </summary>
    Private Function StatementAgeButtons() As Button()
        Return New Button() {StatementAllButton, StatementAge30Button,
            StatementAge60Button, StatementAge90Button, StatementAge120Button,
            StatementOlderButton}
    End Function

    Private Sub StyleStatementSelectors()
        Dim buttons As Button() = StatementAgeButtons()
        For index As Integer = 0 To buttons.Length - 1
            ' Example: statementAgeBand = 2 highlights buttons(3), StatementAge90Button; -1
            ' highlights StatementAllButton.
            StyleStatementButton(buttons(index), (statementAgeBand = index - 1))
        Next
        StyleStatementButton(StatementCustomersButton, Not statementIsSupplier)
        StyleStatementButton(StatementSuppliersButton, statementIsSupplier)
    End Sub

    ''' <summary>
    ''' A selected button keeps the Brand colour on hover, so there is no hover feedback; an
    ''' unselected one lightens 8% toward the ink.
    ''' </summary>
    Private Sub StyleStatementButton(ByVal button As Button,
                                     ByVal selected As Boolean)
        button.BackColor = If(selected, Brand, BackColor)
        button.ForeColor = If(selected, Color.White, plotInk)
        button.FlatAppearance.BorderColor = If(selected, Brand, plotLine)
        button.FlatAppearance.MouseOverBackColor = If(
            selected, Brand, BlendColors(BackColor, plotInk, 0.08))
    End Sub

    ''' <summary>
    ''' Called from MatchWorkspaceColor after the plot colours change. It finishes with
    ''' StyleStatementSelectors so the band and party selectors pick up the new background too.
    ''' </summary>
    Private Sub MatchStatementColors()
        StatementPage.BackColor = BackColor
        StatementPage.ForeColor = plotInk
        For Each control As Control In {StatementSearchBox,
            StatementPartySearchBox, StatementBranchCombo,
            StatementEmployeeCombo, StatementSortCombo}
            control.BackColor = BackColor
            control.ForeColor = plotInk
        Next
        For Each grid As DashboardPaymentGrid In {StatementGrid,
            StatementDetailGrid, StatementBreakdownGrid}
            grid.BackgroundColor = BackColor
            grid.DefaultCellStyle.BackColor = BackColor
            grid.DefaultCellStyle.ForeColor = plotInk
            grid.GridColor = plotLine
        Next
        StatementStatusLabel.ForeColor = plotMuted
        StatementCurrencyLabel.ForeColor = plotMuted
        For Each button As Button In {StatementPrintButton,
            StatementExcelButton, StatementDetailBackButton}
            StyleStatementButton(button, False)
        Next
        StyleStatementSelectors()
    End Sub

    ''' <summary>
    ''' Scope changes never reload the report here; they only refresh the hint so the user knows to
    ''' Apply.
    ''' </summary>
    Private Sub StatementScopeChanged() _
        Handles StatementBranchCombo.SelectedIndexChanged,
            StatementEmployeeCombo.SelectedIndexChanged,
            StatementAsAtPicker.ValueChanged
        If currentStatement IsNot Nothing Then UpdateStatementHint()
    End Sub

    Private Sub UpdateStatementHint()
        ' The checks run in order: unapplied filters win, then the detail view shows the applied
        ' scope, then the empty-summary message, otherwise a prompt to drill in.
        If appliedStatementCaption <> StatementFilterCaption() Then
            StatementStatusLabel.Text =
                "Filters changed. Select Apply to update the report."
        ElseIf detailStatementAccount IsNot Nothing Then
            StatementStatusLabel.Text = appliedStatementCaption
        ElseIf visibleStatementAccounts.Count = 0 Then
            StatementStatusLabel.Text =
                "No non-zero balances match this report."
        Else
            StatementStatusLabel.Text =
                "Select an account or aging amount to view its outstanding bills."
        End If
    End Sub

    Private Sub StatementSearchChanged() _
        Handles StatementSearchBox.TextChanged,
            StatementPartySearchBox.TextChanged,
            StatementSortCombo.SelectedIndexChanged
        ' Search and sort changes refilter the loaded report immediately; they do not reload it.
        If CanUseStatement() Then FilterStatementAccounts()
    End Sub

    Private Sub ChooseStatementAge(ByVal sender As Object,
                                   ByVal e As EventArgs) _
        Handles StatementAllButton.Click, StatementAge30Button.Click,
            StatementAge60Button.Click, StatementAge90Button.Click,
            StatementAge120Button.Click, StatementOlderButton.Click
        If Not CanUseStatement() Then Return
        ' The sender's position minus one gives the band: StatementAllButton gives -1 (no band
        ' filter), and StatementOlderButton at position 5 gives band 4.
        statementAgeBand =
            Array.IndexOf(StatementAgeButtons(), CType(sender, Button)) - 1
        FilterStatementAccounts()
    End Sub

    Private Sub FilterStatementAccounts()
        Dim search As String = StatementSearchBox.Text.Trim()
        Dim partySearch As String = StatementPartySearchBox.Text.Trim()
        ' All three filters must pass. The band filter keeps accounts whose chosen band is
        ' non-zero, negatives included. The party box matches the name only; the general box
        ' matches the name or the employee. Both are case-insensitive substrings, so "ann" matches
        ' the name "Joanna".
        Dim accounts As IEnumerable(Of StatementAccount) =
            currentStatement.Accounts.Where(Function(account As StatementAccount) _
                (statementAgeBand < 0 OrElse account.Bands(statementAgeBand) <> 0D) AndAlso
                (partySearch.Length = 0 OrElse
                 account.Name.IndexOf(partySearch, StringComparison.OrdinalIgnoreCase) >= 0) AndAlso
                (search.Length = 0 OrElse
                 account.Name.IndexOf(search, StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                 account.Employee.IndexOf(search, StringComparison.OrdinalIgnoreCase) >= 0))
        ' Index 1 sorts by balance and index 2 by Bands(4), both descending with ties ordered by
        ' name; index 0 or no selection sorts by name.
        Select Case StatementSortCombo.SelectedIndex
            Case 1 : accounts = accounts.OrderByDescending(Function(account As StatementAccount) account.Balance).ThenBy(Function(account As StatementAccount) account.Name, StringComparer.CurrentCultureIgnoreCase)
            Case 2 : accounts = accounts.OrderByDescending(Function(account As StatementAccount) account.Bands(4)).ThenBy(Function(account As StatementAccount) account.Name, StringComparer.CurrentCultureIgnoreCase)
            Case Else : accounts = accounts.OrderBy(Function(account As StatementAccount) account.Name, StringComparer.CurrentCultureIgnoreCase)
        End Select
        ' Materialising once fixes the list the virtual grid indexes into, instead of re-running
        ' the query for every cell.
        visibleStatementAccounts = accounts.ToList()
        StatementGrid.RowCount = visibleStatementAccounts.Count
        StatementGrid.Invalidate()
        ' Jump back to the top after refiltering, but only when there are rows and the grid is
        ' currently showing at least one.
        If visibleStatementAccounts.Count > 0 AndAlso
            StatementGrid.DisplayedRowCount(False) > 0 Then _
            StatementGrid.FirstDisplayedScrollingRowIndex = 0
        ' Totals follow the filtered list, so the cards change with search and band choice.
        ShowStatementMetrics(visibleStatementAccounts)
        UpdateStatementHint()
        SetStatementActions()
    End Sub

    Private Function StatementAmount(ByVal value As Decimal) As String
        ' Trim drops the separating space when there is no symbol.
        Return (currentStatement.MoneySymbol & " " &
            value.ToString(currentStatement.NumberPattern)).Trim()
    End Function

    Private Sub ShowStatementMetrics(ByVal accounts As IList(Of StatementAccount))
        StatementTotalLabel.Text = StatementAmount(accounts.Sum(
            Function(account As StatementAccount) account.Balance))
        StatementCountLabel.Text = accounts.Count.ToString("N0")
        ' This card sums Bands(4), the last age band.
        StatementOver120Label.Text = StatementAmount(accounts.Sum(
            Function(account As StatementAccount) account.Bands(4)))
    End Sub

    Private Sub StatementAccountValue(ByVal sender As Object,
                                      ByVal e As DataGridViewCellValueEventArgs) _
        Handles StatementGrid.CellValueNeeded
        ' The guard covers requests for rows beyond the current list and any request made while no
        ' report is loaded.
        If currentStatement Is Nothing OrElse e.RowIndex < 0 OrElse
            e.RowIndex >= visibleStatementAccounts.Count Then Return
        Dim account As StatementAccount = visibleStatementAccounts(e.RowIndex)
        Select Case e.ColumnIndex
            Case 0
                e.Value = account.Name
            Case 1
                e.Value = account.Employee
            Case 2
                e.Value = account.Balance.ToString(currentStatement.NumberPattern)
            ' Columns 3–7 map to Bands(0)–Bands(4); for example, column 5 shows Bands(2). Zero
            ' amounts show a dash rather than 0.
            Case 3 To 7
                Dim amount As Decimal = account.Bands(e.ColumnIndex - 3)
                e.Value = If(amount = 0D, "—",
                    amount.ToString(currentStatement.NumberPattern))
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves both grids. Header clicks arrive with RowIndex -1 and are ignored by
    ''' OpenStatementCell.
    ''' </summary>
    Private Sub StatementAccountClicked(ByVal sender As Object,
                                        ByVal e As DataGridViewCellEventArgs) _
        Handles StatementGrid.CellClick, StatementBreakdownGrid.CellClick
        OpenStatementCell(DirectCast(sender, DataGridView), e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub StatementAccountKey(ByVal sender As Object,
                                    ByVal e As KeyEventArgs) _
        Handles StatementGrid.KeyDown, StatementBreakdownGrid.KeyDown
        Dim grid As DataGridView = DirectCast(sender, DataGridView)
        If e.KeyCode <> Keys.Enter OrElse grid.CurrentCell Is Nothing Then Return
        ' Suppressing the key press stops the grid's own Enter handling from moving to the next
        ' row before the cell opens.
        e.SuppressKeyPress = True
        OpenStatementCell(grid, grid.CurrentCell.RowIndex, grid.CurrentCell.ColumnIndex)
    End Sub

    Private Sub OpenStatementCell(ByVal grid As DataGridView,
                                  ByVal row As Integer,
                                  ByVal column As Integer)
        If row < 0 OrElse column < 0 OrElse Not CanUseStatement() Then Return
        ' In the breakdown grid, rows 0–4 stand for the open account's bands, and only a non-zero
        ' band opens its bills.
        If grid Is StatementBreakdownGrid Then
            If row < 5 AndAlso detailStatementAccount IsNot Nothing AndAlso
                detailStatementAccount.Bands(row) <> 0D Then _
                ShowStatementBills(row)
        Else
            If row >= visibleStatementAccounts.Count Then Return
            Dim account As StatementAccount = visibleStatementAccounts(row)
            Dim band As Integer? = Nothing
            ' Clicking a band column opens that band's bills directly; a zero band does nothing.
            ' Any other column opens the breakdown.
            If column >= 3 AndAlso column <= 7 Then
                band = column - 3
                If account.Bands(band.Value) = 0D Then Return
            End If
            ' This must be set before SetStatementActions runs, because a non-null detail account
            ' is what switches the controls into detail mode.
            detailStatementAccount = account
            StatementDetailTitle.Text = account.Name
            StatementGrid.Visible = False
            StatementDetailPanel.Visible = True
            StatementDetailPanel.BringToFront()
            SetStatementDetailLayout(True)
            If band.HasValue Then
                ShowStatementBills(band)
            Else
                ShowStatementBreakdown()
            End If
            UpdateStatementHint()
            SetStatementActions()
        End If
    End Sub

    Private Sub SetStatementDetailLayout(ByVal detail As Boolean)
        ' The saved-heights dictionary doubles as the mode flag: non-empty means the detail layout
        ' is active. Repeat calls for the same mode return early, which keeps the saved heights
        ' from being overwritten with zeros.
        If detail = (statementSummaryHeights.Count > 0) Then Return
        StatementLayout.SuspendLayout()
        Try
            For Each control As Control In {StatementFilters, StatementCards,
                StatementBands}
                Dim row As Integer = StatementLayout.GetRow(control)
                Dim style As RowStyle = StatementLayout.RowStyles(row)
                If detail Then
                    ' Entering detail records each summary row's height, then collapses it to 0;
                    ' leaving restores the heights from the same row keys.
                    statementSummaryHeights.Add(row, style.Height)
                    style.Height = 0.0F
                Else
                    style.Height = statementSummaryHeights(row)
                End If
                control.Visible = Not detail
            Next
            ' Emptying the dictionary marks the summary layout as active again.
            If Not detail Then statementSummaryHeights.Clear()
            For Each control As Control In {StatementSearchCaption,
                StatementSearchBox, StatementPartySearchCaption,
                StatementPartySearchBox, StatementSortCaption,
                StatementSortCombo}
                control.Visible = Not detail
            Next
        Finally
            ' ResumeLayout sits in Finally so layout is never left suspended if a row lookup
            ' throws.
            StatementLayout.ResumeLayout(True)
        End Try
    End Sub
#End Region
End Class
End Namespace
