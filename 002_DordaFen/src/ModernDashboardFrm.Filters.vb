' Handles the dashboard's date, branch and payment filter events, and loads the
' statement-of-accounts choices from the database. The date and branch handlers keep the main and
' payment controls in step, then refresh the report once the form is ready.
' ReadStatementChoicesAsync opens one connection and first calls ReadStatementScopeAsync, which
' checks the user's block permission and loads the visible branches. It then reads distinct
' employee ledger names, and checks for cancellation only after the connection is closed.
Imports System.Threading

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits Form

    Private Async Sub ApplyDates(sender As Object, e As EventArgs) Handles ApplyDatesButton.Click, PaymentApplyDatesButton.Click
        ' Comparing only the Date parts ignores time of day, so the same start and end day is
        ' accepted as a one-day range.
        If ToPicker.Value.Date < FromPicker.Value.Date Then
            ShowStatus("End date must be on or after the start date.")
            ' Focus goes to the end picker of whichever view is currently shown.
            Dim target As DateTimePicker = If(PaymentView, PaymentToPicker, ToPicker)
            target.Focus()
        Else
            startDay = FromPicker.Value.Date
            endDay = ToPicker.Value.Date
            RangeLabel.Text = DateCaption()
            PaymentRangeLabel.Text = RangeLabel.Text
            ' Before the form is ready, the new range is only stored and shown in the labels, with
            ' no report refresh.
            If ready Then Await RefreshReportAsync(True)
        End If
    End Sub

    Private Async Sub BranchChanged(sender As Object, e As EventArgs) Handles BranchCombo.SelectedIndexChanged, PaymentBranchCombo.SelectedIndexChanged
        If ready AndAlso Not updatingControls Then
            Dim source As ComboBox = DirectCast(sender, ComboBox)
            Dim target As DashboardFilterComboBox = If(source Is BranchCombo, PaymentBranchCombo, BranchCombo)
            ' Setting the other combo's index raises this same handler; the flag makes that nested
            ' call return at once, so the report refreshes only once. Finally clears the flag even
            ' if the assignment throws.
            updatingControls = True
            Try
                ' Copying by index relies on both combos listing the same branches in the same
                ' order.
                target.SelectedIndex = source.SelectedIndex
            Finally
                updatingControls = False
            End Try
            Await RefreshReportAsync(True)
        End If
    End Sub

    Private Async Sub ApplyPaymentFilters(sender As Object, e As EventArgs) Handles ApplyPaymentButton.Click
        ' The argument is True only while ShiftCombo has no items.
        If PaymentView AndAlso ready Then Await RefreshReportAsync(ShiftCombo.Items.Count = 0)
    End Sub

    Private Async Function ReadStatementChoicesAsync(ct As CancellationToken) As Task(Of StatementChoices)
        Dim choices As New StatementChoices
        Call choices.CheckCurrent()

        Using connection As New SqlClient.SqlConnection(choices.ConnectionString)
            Await connection.OpenAsync(ct)
            ' The scope read runs first on the open connection, so a blocked user or an
            ' unavailable login branch throws before any employee names are read.
            Await ReadStatementScopeAsync(connection, choices, ct)

            Using command As SqlClient.SqlCommand = connection.CreateCommand
                command.CommandText = "SELECT DISTINCT LedName FROM dbo.LedgerHeadTbl WHERE LedLedgerType = 'Employee'
                    AND NULLIF(LTRIM(RTRIM(LedName)), '') IS NOT NULL ORDER BY LedName"
                Using employeeReader As SqlClient.SqlDataReader = Await command.ExecuteReaderAsync(ct)
                    While Await employeeReader.ReadAsync(ct)
                        choices.Employees.Add(employeeReader.GetString(0))
                    End While
                End Using
            End Using
        End Using

        ct.ThrowIfCancellationRequested()
        Call choices.CheckCurrent()
        Return choices
    End Function

    Private Shared Async Function ReadStatementScopeAsync(connection As SqlClient.SqlConnection, choices As StatementChoices, ct As CancellationToken) As Task
        Using command As SqlClient.SqlCommand = connection.CreateCommand
            ' The batch returns two result sets, read in order: the count of block rows, then the
            ' branches. With @MaySwitch = 1, every enabled branch is returned; otherwise only the
            ' branch whose name equals @LoginBranch is returned.
            command.CommandText = "SELECT COUNT(*) FROM dbo.UsrPrmiss WHERE PerUserName = @User
                AND PVoucher = 'Statement Of Accounts' AND PView = 'Block';
                SELECT BranchID, LTRIM(RTRIM(BranchName)) FROM dbo.BranchHeadTbl WHERE BranchIsEnable = 'Enable'
                AND NULLIF(LTRIM(RTRIM(BranchName)), '') IS NOT NULL AND (@MaySwitch = 1 OR BranchName = @LoginBranch)
                ORDER BY BranchName, BranchID"
            command.Parameters.Add("@User", SqlDbType.NVarChar, 100).Value = choices.UserName
            command.Parameters.Add("@MaySwitch", SqlDbType.Bit).Value = choices.MaySwitch
            command.Parameters.Add("@LoginBranch", SqlDbType.NVarChar, 250).Value = choices.LoginBranch

            Using reader As SqlClient.SqlDataReader = Await command.ExecuteReaderAsync(ct).ConfigureAwait(False)
                Await reader.ReadAsync(ct).ConfigureAwait(False)
                ' Any nonzero count denies access; for example, a single 'Block' row throws here.
                If reader.GetInt32(0) <> 0 Then
                    Throw New UnauthorizedAccessException("Your account does not have permission to view statements of accounts.")
                End If
                Await reader.NextResultAsync(ct).ConfigureAwait(False)

                Dim name As String
                Do While Await reader.ReadAsync(ct).ConfigureAwait(False)
                    name = reader.GetString(1)

                    ' Trimmed names are the dictionary keys, so two branches with the same name
                    ' would be ambiguous and are rejected rather than overwritten.
                    If choices.BranchIds.ContainsKey(name) Then
                        Throw New DashboardConfigurationException("Two active branches have the same name. Check the branch setup.")
                    End If

                    choices.BranchIds.Add(name, reader.GetInt32(0))

                    ' Branches keeps the query's order by name, then ID, for display, while
                    ' BranchIds maps each name to its ID.
                    choices.Branches.Add(name)
                Loop
            End Using
        End Using

        ' Even when other branches were loaded, a signed-in branch missing from the loaded names
        ' refuses access.
        If Not choices.BranchIds.ContainsKey(choices.LoginBranch) Then
            Throw New UnauthorizedAccessException("Your signed-in branch is unavailable.")
        End If
    End Function
End Class
End Namespace
