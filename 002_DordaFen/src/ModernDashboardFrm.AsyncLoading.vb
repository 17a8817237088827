' Loads the dashboard's branch list, report and customer or supplier statement in the background
' and keeps them in step with the login labels and the selected tab. The Shown and login-change
' handlers reset the statement session and reload, while retry, tab, filter and period clicks
' reuse the same two loaders. Each loader stores a new CancellationTokenSource in a shared field
' (request or statementRequest). After each background step it returns unless that source is still
' current and not cancelled, so a newer load always wins. A field holding a source also means a
' load is in progress.
Imports System.ComponentModel
Imports System.Threading

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits Form

    Partial Private Class PaymentRow
    End Class

    ''' <summary>
    ''' Pairs an id with display text; ToString returns Label so list controls show that text.
    ''' </summary>
    Private Class DashboardShift
        Public Id As Integer
        Public Label As String
        Public Overrides Function ToString() As String
            Return Label
        End Function
    End Class

    ''' <summary>
    ''' Does nothing in the designer. Otherwise it records each metric label's starting font, then
    ''' wires the login fields before the first load.
    ''' </summary>
    Private Async Sub DashboardShown(sender As Object, e As EventArgs) Handles Me.Shown
        If DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then
            Return
        End If

        Dim metricLabels = {NetValue, SalesValue, ReturnsValue, PaymentNetValue,
                            PaymentSalesValue, PaymentReturnsValue, StatementTotalLabel,
                            StatementCountLabel, StatementOver120Label}
        For Each metricLabel As Label In metricLabels
            metricFonts.Add(metricLabel, metricLabel.Font)
        Next
        ' Assigning these WithEvents fields attaches the Handles handlers below. Until this runs
        ' loginBranchLabel is Nothing, which ReportPageChanged checks for.
        loginBranchLabel = MdiMainFrm.branchlbl
        statementUserLabel = MdiMainFrm.UserLBL
        statementConnectionText = Form1.DTConText
        Await ReloadDashboardSessionAsync()
    End Sub

    Private Async Sub LoginBranchChanged() _
        Handles loginBranchLabel.TextChanged, loginBranchLabel.EnabledChanged
        If Disposing OrElse IsDisposed Then Return
        Await ReloadDashboardSessionAsync()
    End Sub

    ''' <summary>
    ''' Always resets the statement session first. Branches/report and the statement load
    ''' concurrently only while the statement tab is showing; otherwise the statement waits until
    ''' that tab is selected.
    ''' </summary>
    Private Async Function ReloadDashboardSessionAsync() As Task
        ResetStatementSession()

        If DashboardTabs.SelectedTab Is StatementPage Then
            Await Task.WhenAll(LoadBranchesAndReportAsync(), LoadStatementAsync())
        Else
            Await LoadBranchesAndReportAsync()
        End If
    End Function

    ''' <summary>
    ''' A user or connection change only affects the statement, so the report is left alone.
    ''' </summary>
    Private Async Sub StatementLoginChanged() _
        Handles statementUserLabel.TextChanged, statementConnectionText.TextChanged
        If Disposing OrElse IsDisposed Then Return

        ResetStatementSession()
        If DashboardTabs.SelectedTab Is StatementPage Then
            Await LoadStatementAsync()
        End If
    End Sub

    Private Async Function LoadBranchesAndReportAsync() As Task
        ' Cancels any earlier branch/report load so its late result is discarded.
        If request IsNot Nothing Then request.Cancel()

        Dim cancellation As New CancellationTokenSource()
        request = cancellation

        Try
            Dim branches = Await Task.Run(Function() LoadBranches(), cancellation.Token)
            ' Returns if a newer call replaced request or this one was cancelled while
            ' LoadBranches ran.
            If request IsNot cancellation OrElse cancellation.IsCancellationRequested Then Return

            SetBranchChoices(branches)
            Await RefreshReportAsync(True)
        Catch ex As OperationCanceledException
        Catch ex As Exception
            ' Cancellation is ignored silently; any other failure marks the badge as Error and
            ' shows the message.
            SetBadge(StatementBadge, "Error", SecondaryText)
            ShowRead("Login session", ex.Message, UrgentText)
        Finally
            ' Clears the field only if it still holds this call's source, so a newer load stays
            ' cancellable and keeps RetryRead blocked.
            If request Is cancellation Then request = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Ignored while a branch/report load runs; once ready only the report refreshes, otherwise
    ''' branches are reloaded first.
    ''' </summary>
    Private Async Sub RetryRead(sender As Object, e As EventArgs) Handles StatusLabel.Click, PaymentStatusLabel.Click
        If request IsNot Nothing Then
            Return
        End If

        If ready Then
            Await RefreshReportAsync(True)
        Else
            Await LoadBranchesAndReportAsync()
        End If
    End Sub

    Private Async Sub ReportPageChanged() Handles DashboardTabs.SelectedIndexChanged
        ' A Nothing loginBranchLabel means Shown has not run yet.
        If loginBranchLabel Is Nothing OrElse Disposing OrElse IsDisposed Then Return

        If DashboardTabs.SelectedTab Is StatementPage Then
            ' Entering the statement tab cancels a running report load only after the dashboard is
            ' ready.
            If ready AndAlso request IsNot Nothing Then request.Cancel()

            Await LoadStatementAsync()
            Return
        End If

        ' Leaving the statement tab cancels its load and refreshes the report if ready.
        If statementRequest IsNot Nothing Then statementRequest.Cancel()
        If ready Then Await RefreshReportAsync(True)
    End Sub

    Private Async Function LoadStatementAsync(Optional resetPartySearch As Boolean = False) As Task
        ' A non-blank statementAction blocks reloading.
        If Not String.IsNullOrWhiteSpace(statementAction) Then
            Return
        End If

        Dim username = statementUserLabel.Text.Trim
        Dim connection = statementConnectionText.Text.Trim
        Dim selectedPeriod = TryCast(statementPeriodBox.SelectedItem, Period)
        Dim branch = TryCast(statementBranchBox.SelectedItem, BranchChoice)

        ' Returns silently unless the user, connection, current session user, period and branch
        ' are all present.
        If String.IsNullOrWhiteSpace(username) OrElse String.IsNullOrWhiteSpace(connection) OrElse
           Session.CurrentUser Is Nothing OrElse selectedPeriod Is Nothing OrElse branch Is Nothing Then
            Return
        End If

        statementAction = ""
        statementVoucherMode = False
        statementCustomers.Clear()
        statementAllCustomers.Clear()
        Dim cancellation As New CancellationTokenSource()
        ' Replacing statementRequest makes any earlier statement load fail its check at its next
        ' await and return without touching the UI.
        statementRequest = cancellation
        Dim choices As StatementChoices = Nothing
        Dim report As StatementReport = Nothing
        Dim statementFrom = "", statementTo = ""

        Try
            SetBadge(statementBadge, "Refreshing", SecondaryText)
            statementStatusLabel.Text = "Refreshing statement..."

            choices = Await Task.Run(
                Function() LoadStatementChoices(username, connection, branch.Id, statementIsSupplier),
                cancellation.Token)

            If statementRequest IsNot cancellation OrElse cancellation.IsCancellationRequested Then Return

            SetStatementChoices(choices)
            SyncPicker(statementPartyPicker, choices.SelectedPartyName)
            PopulateStatementAges()
            ' Read after the choices and ages are applied, so any picker values they set are used.
            Dim fromDate = statementFromPicker.Value.Date
            Dim toDate = statementToPicker.Value.Date
            statementFrom = fromDate.ToString("dd MMM yyyy")
            statementTo = toDate.ToString("dd MMM yyyy")

            report = Await Task.Run(
                Function() LoadStatementReport(username, connection, choices.SelectedPartyId,
                                                statementIsSupplier, fromDate,
                                                toDate, cancellation.Token),
                cancellation.Token)
            If statementRequest IsNot cancellation OrElse cancellation.IsCancellationRequested Then Return

            ShowStatement(report)
            ApplyStatementSearch()

            SetBadge(statementBadge, "Ready", LegendText)
            ' Example: for a supplier in voucher mode with both Madad flags set, the text becomes
            ' "Showing " plus the party type name, then " Statement for ..."; otherwise it starts
            ' with the space before "Statement".
            Dim showPartyType As Boolean = statementIsSupplier AndAlso statementVoucherMode _
                                      AndAlso Madad.applyGL = True AndAlso Madad.applyStatement = True
            statementStatusLabel.Text = If(showPartyType, "Showing " & StatementPartyTypeName, "")
            statementStatusLabel.Text &= " Statement for " & statementFrom & " to " & statementTo
        Catch ex As OperationCanceledException
        Catch ex As Exception
            ' Failure clears the action, voucher mode and report so no partial statement stays
            ' visible.
            statementAction = ""
            statementVoucherMode = False
            ClearStatementReport()
            SetBadge(statementBadge, "Error", SecondaryText)
            ShowStatementRead("Statement", ex.Message, UrgentText)
        Finally
            If statementRequest Is cancellation Then statementRequest = Nothing
        End Try
    End Function

    Private Async Sub ApplyStatementFilters(sender As Object, e As EventArgs) _
        Handles StatementApplyButton.Click, StatementCustomersButton.Click, StatementSuppliersButton.Click
        ' The customer and supplier buttons reload only when they change the party type, and they
        ' reset the age band to -1. Apply always reloads.
        If sender IsNot StatementApplyButton Then
            Dim supplier = sender Is StatementSuppliersButton
            If statementIsSupplier = supplier Then Return
            statementIsSupplier = supplier
            statementAgeBand = -1
        End If

        Await LoadStatementAsync(sender IsNot StatementApplyButton)
    End Sub

    Private Async Sub ChangePeriod(sender As Object, e As EventArgs) Handles TodayButton.Click, YesterdayButton.Click, Last7DaysButton.Click, ThisMonthButton.Click, PreviousMonthButton.Click, RangeLabel.Click, CustomDatesButton.Click, PaymentTodayButton.Click, PaymentYesterdayButton.Click, PaymentLast7DaysButton.Click, PaymentThisMonthButton.Click, PaymentPreviousMonthButton.Click, PaymentRangeLabel.Click, PaymentCustomDatesButton.Click

        ' Clicks on either range label are handled as the custom dates button.
        Dim periodButton = If(TypeOf sender Is Label, CustomDatesButton, DirectCast(sender, Button))
        SetPeriod(periodButton)

        ' Custom dates only focuses the active view's From picker and does not reload.
        If CStr(periodButton.Tag) = "CustomDates" Then
            Dim picker = If(PaymentView, PaymentFromPicker, FromPicker)
            picker.Focus()
            Return
        End If

        If ready Then Await RefreshReportAsync(True)
    End Sub
End Class
End Namespace
