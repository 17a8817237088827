Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

#Region "Statement session"
    Private Shared ReadOnly SecondaryText As Color = Color.FromArgb(119, 108, 117)
    Private Shared ReadOnly UrgentText As Color = Color.FromArgb(176, 0, 32)
    Private Shared ReadOnly LegendText As Color = Color.FromArgb(88, 15, 55)

    ''' <summary>
    ''' A non-blank action blocks statement reloads; the aging statement sets none.
    ''' </summary>
    Private statementAction As String = ""
    Private statementVoucherMode As Boolean
    Private ReadOnly statementCustomers As New List(Of StatementAccount)()
    Private ReadOnly statementAllCustomers As New List(Of StatementAccount)()

    ''' <summary>
    ''' Branch and employee of the statement being loaded, taken on the UI thread before the
    ''' background read.
    ''' </summary>
    Private statementBranchName As String
    Private statementEmployee As String

    Private statementBadge As Label
    ''' <summary>
    ''' Read only by the statement load, so it is created hidden. The aging statement has one
    ''' period: every unsettled bill up to the as-at date.
    ''' </summary>
    Private statementPeriodBox As ComboBox
    Private statementFromPicker As DateTimePicker

    ''' <summary>
    ''' The statement loads only once the dashboard holds the session's branches.
    ''' </summary>
    Private ReadOnly Property statementBranchBox As DashboardFilterComboBox
        Get
            Return BranchCombo
        End Get
    End Property

    Private ReadOnly Property statementToPicker As DateTimePicker
        Get
            Return StatementAsAtPicker
        End Get
    End Property

    Private ReadOnly Property statementPartyPicker As TextBox
        Get
            Return StatementPartySearchBox
        End Get
    End Property

    Private ReadOnly Property StatementPartyTypeName As String
        Get
            Return If(statementIsSupplier, "Suppliers", "Customers")
        End Get
    End Property

    Private Class Period
        Public Label As String
        Public Overrides Function ToString() As String
            Return Label
        End Function
    End Class

    Private NotInheritable Class Session
        Public Shared ReadOnly Property CurrentUser As String
            Get
                Dim user As String = MdiMainFrm.UserLBL.Text
                Return If(String.IsNullOrWhiteSpace(user), Nothing, user)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Settings of the voucher-wise statement; this dashboard has none, so both stay off.
    ''' </summary>
    Private NotInheritable Class Madad
        Public Shared applyGL As Boolean
        Public Shared applyStatement As Boolean
    End Class

    Partial Private Class BranchChoice
        Public Property Id As Integer
        ''' <summary>
        ''' SetBranchChoices gives the signed-in branch the login label's exact text.
        ''' </summary>
        Public ReadOnly Property IsCurrentSession As Boolean
            Get
                Return Name IsNot Nothing AndAlso Name = MdiMainFrm.branchlbl.Text
            End Get
        End Property
    End Class

    Partial Private Class StatementChoices
        ''' <summary>
        ''' Nothing means every party of the chosen type.
        ''' </summary>
        Public SelectedPartyId As Integer?
        Public SelectedPartyName As String
    End Class

    Private Class StatementPagePrinter
        Public Output As StatementOutput
        Public Row As Integer
        Public Page As Integer

        Public Sub Print(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
            Page += 1
            DrawStatementPage(e, Output, Row, Page)
        End Sub
    End Class

    Private Sub InitializeStatementSession() Handles Me.Load
        Me.statementBadge = New System.Windows.Forms.Label()
        Me.statementPeriodBox = New System.Windows.Forms.ComboBox()
        Me.statementFromPicker = New System.Windows.Forms.DateTimePicker()
        '
        'statementBadge
        '
        Me.statementBadge.AutoEllipsis = True
        Me.statementBadge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.statementBadge.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold)
        Me.statementBadge.ForeColor = SecondaryText
        Me.statementBadge.Margin = New System.Windows.Forms.Padding(0)
        Me.statementBadge.Name = "statementBadge"
        Me.statementBadge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.statementBadge.UseMnemonic = False
        '
        'statementPeriodBox
        '
        Me.statementPeriodBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statementPeriodBox.Items.Add(New Period With {.Label = "Unsettled bills up to the as-at date"})
        Me.statementPeriodBox.Name = "statementPeriodBox"
        Me.statementPeriodBox.SelectedIndex = 0
        Me.statementPeriodBox.Visible = False
        '
        'statementFromPicker
        '
        Me.statementFromPicker.Name = "statementFromPicker"
        Me.statementFromPicker.Value = System.Windows.Forms.DateTimePicker.MinimumDateTime
        Me.statementFromPicker.Visible = False
        Me.StatementFilters.Controls.Add(Me.statementBadge, 4, 0)
        Me.StatementPage.Controls.Add(Me.statementPeriodBox)
        Me.StatementPage.Controls.Add(Me.statementFromPicker)
    End Sub

    Private Shared Sub SetBadge(badge As Label, text As String, color As Color)
        badge.Text = text
        badge.ForeColor = color
    End Sub

    Private Sub ShowRead(title As String, message As String, color As Color)
        ' A failed session read leaves the board to reload its branches on the next retry.
        ready = False
        ShowStatus(title & ": " & message)
        StatusLabel.ForeColor = color
        PaymentStatusLabel.ForeColor = color
    End Sub

    Private Sub ShowStatementRead(title As String, message As String, color As Color)
        StatementStatusLabel.Text = title & ": " & message
        StatementStatusLabel.ForeColor = color
        ' The failed load still holds statementRequest here, so the actions are reset once it
        ' has let go.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SetStatementActions))
    End Sub

    Private Shared Sub SyncPicker(picker As TextBox, name As String)
        ' Nothing leaves the party search as the user typed it.
        If name IsNot Nothing Then picker.Text = name
    End Sub

    Private Sub PopulateStatementAges()
        Dim bands As Button() = StatementAgeButtons()
        ' Button 0 shows every balance; the others carry the band names used by the breakdown
        ' and the printout.
        For index As Integer = 1 To bands.Length - 1
            bands(index).Text = StatementBandNames(index - 1)
        Next
    End Sub

    ''' <summary>
    ''' The loaders below run on a Task.Run worker, but the readers read the session's controls
    ''' and the default form instances, which My.Forms keeps per thread. So each read is started
    ''' on the UI thread and its continuations stay there; the worker only waits for the result.
    ''' Call them only off the UI thread.
    ''' </summary>
    Private Function ReadOnUiThread(Of T)(read As Func(Of Task(Of T))) As T
        Return DirectCast(Invoke(read), Task(Of T)).GetAwaiter().GetResult()
    End Function

    Private Function LoadBranches() As List(Of String)
        Return ReadOnUiThread(Function() ReadBranchesAsync(System.Threading.CancellationToken.None))
    End Function

    Private Sub SetBranchChoices(names As IEnumerable(Of String))
        ' The flag keeps BranchChanged from starting a refresh while both filters are refilled.
        updatingControls = True
        Try
            SetBranchChoices(names, DashboardMaySelectAll)
        Finally
            updatingControls = False
        End Try
        ready = True
    End Sub

    Private Function LoadStatementChoices(username As String, connection As String, branchId As Integer,
                                          isSupplier As Boolean) As StatementChoices
        ' StatementChoices reads the live session itself and CheckCurrent rejects a changed one.
        Return ReadOnUiThread(Function() ReadStatementChoicesAsync(System.Threading.CancellationToken.None))
    End Function

    Private Sub SetStatementChoices(choices As StatementChoices)
        ' The branch and employee picked before the reload stay picked when they are still
        ' offered.
        Dim branch = TryCast(StatementBranchCombo.SelectedItem, BranchChoice)
        Dim employee = StatementEmployeeCombo.SelectedItem
        availableStatementChoices = choices
        PopulateStatementChoices(choices)
        If branch IsNot Nothing Then
            For Each item As BranchChoice In StatementBranchCombo.Items
                If String.Equals(item.Name, branch.Name, StringComparison.OrdinalIgnoreCase) Then StatementBranchCombo.SelectedItem = item
            Next
        End If
        If employee IsNot Nothing AndAlso StatementEmployeeCombo.Items.Contains(employee) Then
            StatementEmployeeCombo.SelectedItem = employee
        End If
        Dim chosenBranch = TryCast(StatementBranchCombo.SelectedItem, BranchChoice)
        statementBranchName = If(chosenBranch Is Nothing, Nothing, chosenBranch.Name)
        ' Index 0 is "All employees", which turns the salesperson filter off.
        statementEmployee = If(StatementEmployeeCombo.SelectedIndex > 0, CStr(StatementEmployeeCombo.SelectedItem), Nothing)
        SetStatementActions()
    End Sub

    Private Function LoadStatementReport(username As String, connection As String, partyId As Integer?,
                                         isSupplier As Boolean, fromDate As Date, toDate As Date,
                                         ct As System.Threading.CancellationToken) As StatementReport
        ' Bills are aged as at the To date; the statement covers every unsettled bill up to it.
        Return ReadOnUiThread(Function() ReadStatementAsync(isSupplier, statementBranchName, statementEmployee, toDate, ct))
    End Function

    Private Sub ShowStatement(report As StatementReport)
        ClearStatementReport()
        currentStatement = report
        appliedStatementCaption = StatementFilterCaption()
        StatementCurrencyLabel.Text = "Amounts in " & report.MoneySymbol
        StatementStatusLabel.ForeColor = plotMuted
        ' The load still holds statementRequest here, so the actions are reset once it has let go.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SetStatementActions))
    End Sub

    Private Sub ApplyStatementSearch()
        FilterStatementAccounts()
    End Sub
#End Region

#Region "Sales and payment report"
    ''' <summary>
    ''' Reads the open tab's figures for the chosen period and branch. reloadOptions also
    ''' rereads the payment tab's shift and user lists.
    ''' </summary>
    Private Async Function RefreshReportAsync(reloadOptions As Boolean) As Task
        Dim operation = BeginRead()
        Dim ct = operation.Token
        Dim choice = TryCast(BranchCombo.SelectedItem, BranchChoice)
        Dim branchName As String = If(choice Is Nothing, Nothing, choice.Name)
        Dim first = startDay, last = endDay
        Dim payments = PaymentView

        ClearFigures()
        StatusLabel.ForeColor = plotMuted
        PaymentStatusLabel.ForeColor = plotMuted
        ShowStatus("Loading…")
        Try
            moneySymbol = DashboardCurrency(branchName)
            numberPattern = DashboardNumberFormat(branchName)
            If payments Then
                If reloadOptions Then
                    Dim shifts = Await ReadPaymentShiftsAsync(first, last, branchName, ct)
                    Dim users = Await ReadPaymentUsersAsync(ct)
                    ct.ThrowIfCancellationRequested()
                    SetPaymentOptions(shifts, users)
                End If
                Dim shift = TryCast(ShiftCombo.SelectedItem, DashboardShift)
                Dim user As String = If(UserCombo.SelectedIndex > 0, CStr(UserCombo.SelectedItem), Nothing)
                Dim rows = Await ReadPaymentsAsync(first, last, branchName, ct, user,
                                                   If(shift Is Nothing, CType(Nothing, Integer?), shift.Id))
                ct.ThrowIfCancellationRequested()
                paymentRows = rows
                Dim total = rows.Single(Function(row) row.Kind = "Total")
                SetFigures(total.Sales, total.Returns)
                FillPaymentGrid()
            Else
                Dim summary = Await ReadSummaryAsync(first, last, branchName, ct)
                ct.ThrowIfCancellationRequested()
                SetFigures(summary.Sales, summary.Returns)
                RenderSummaryVisuals(summary, first, last)
            End If
            ShowStatus("")
        Catch ex As Exception
            ' A read that was cancelled or replaced by a newer one reports nothing.
            If request Is operation AndAlso Not operation.IsCancellationRequested Then ShowReadError(ex)
        Finally
            FinishRead(operation)
        End Try
    End Function
#End Region

End Class
End Namespace
