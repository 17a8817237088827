' Loads the dashboard's data from SQL Server in two asynchronous reads. ReadBranchesAsync checks
' the signed-in user's permissions, builds the list of branches they may pick, and gives each
' branch a currency symbol and decimal-place count. ReadSummaryAsync totals sales, returns and
' top-selling items for one branch over a date range. Both methods take connection and session
' values from other forms' controls, and neither returns data until a session check after the
' database work has passed.
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Reporting.WinForms.ReportParameter

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form


    ' Reads the active branch names that the signed-in user may see.
    Private Async Function ReadBranchesAsync(ct As CancellationToken) As Task(Of List(Of String))
        ' UI properties are sampled before the asynchronous read and re-checked afterwards.
        Dim sessionUser = MdiMainFrm.UserLBL.Text
        ' Trimmed once here, so matching against branch rows and the later session comparison use
        ' the same form of the name.
        Dim sessionBranch = loginBranchLabel.Text.Trim()
        ' The all-branches right counts only while this label is enabled, so its state is captured
        ' and compared again after the read.
        Dim sessionBranchEnabled = loginBranchLabel.Enabled
        Dim sessionConnection = Form1.DTConText.Text
        Dim branchNames As New List(Of String)
        ' Keys ignore case, so 'North' and 'NORTH' count as one branch for both duplicate
        ' detection and the signed-in branch lookup.
        Dim branchIds As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        ' Maps a trimmed branch name to (symbol, decimal places); a Nothing value marks a branch
        ' whose format rows conflict.
        Dim branchFormats As New Dictionary(Of String, Tuple(Of String, Integer))(StringComparer.OrdinalIgnoreCase)
        Dim allowAllBranches = False
        Using connection As New SqlConnection(sessionConnection)
            Dim command As SqlCommand = Nothing
            Dim reader As SqlDataReader = Nothing
            Try
                command = connection.CreateCommand()
                ' One round trip reads permissions, active branch names, and company formatting.
                command.CommandText = "SELECT PVoucher, MIN(CASE WHEN PView = 'Allow' THEN 1 ELSE 0 END)
                 FROM UsrPrmiss WHERE PerUserName = @User
                    AND PVoucher IN ('Today Sales', 'Access All Branch Transactions Summary')
                 GROUP BY PVoucher;
                 SELECT BranchID, BranchName FROM BranchHeadTbl
                 WHERE BranchIsEnable = 'Enable' AND NULLIF(LTRIM(RTRIM(BranchName)), '') IS NOT NULL
                 ORDER BY BranchName, BranchID;
                 SELECT ComBranch, ComSymbol, ComDesimalPls FROM CompanyTBL;"
                command.Parameters.Add("@User", SqlDbType.VarChar, 100).Value = sessionUser
                Await connection.OpenAsync(ct)
                reader = Await command.ExecuteReaderAsync(ct)
                Dim hasDashboardPermission = False
                While Await reader.ReadAsync(ct)
                    If String.Equals(reader.GetString(0).Trim(), "Today Sales", StringComparison.OrdinalIgnoreCase) Then
                        ' MIN over the Allow flag grants a voucher only when every row for it says
                        ' Allow; with no row at all the flag stays False.
                        hasDashboardPermission = reader.GetInt32(1) = 1
                    Else
                        allowAllBranches = sessionBranchEnabled AndAlso reader.GetInt32(1) = 1
                    End If
                End While
                ' The check runs before any branch row is read, so an unauthorised user gets no
                ' branch list.
                If Not hasDashboardPermission Then
                    Throw New UnauthorizedAccessException("Your account does not have permission to view sales.")
                End If

                Await reader.NextResultAsync(ct)

                While Await reader.ReadAsync(ct)
                    Dim branchName = reader.GetString(1).Trim()
                    ' Duplicate branch names would make the branch selection ambiguous.
                    If allowAllBranches OrElse String.Equals(branchName, sessionBranch, StringComparison.OrdinalIgnoreCase) Then
                        ' Only branches that pass the filter are checked, so a duplicate among
                        ' branches the user cannot see does not stop the load.
                        If branchIds.ContainsKey(branchName) Then
                            Throw New DashboardConfigurationException("Two active branches have the same name. Check the branch setup.")
                        End If

                        branchIds.Add(branchName, reader.GetInt32(0))
                        branchNames.Add(branchName)
                    End If
                End While
                ' This also rejects a signed-in branch that is disabled, blank or missing from
                ' BranchHeadTbl, even when the all-branches right filled the list.
                If Not branchIds.ContainsKey(sessionBranch) Then
                    Throw New UnauthorizedAccessException("Your signed-in branch is unavailable.")
                End If

                Await reader.NextResultAsync(ct)
                While Await reader.ReadAsync(ct)
                    Dim branchName = Convert.ToString(reader(0)).Trim()
                    Dim format = Tuple.Create(Convert.ToString(reader(1)).Trim(), DashboardPlaces(Convert.ToString(reader(2))))
                    Dim existingFormat As Tuple(Of String, Integer) = Nothing
                    ' Tuple equality compares both items. Rows ('$', 2) then ('$', 3) for Main
                    ' turn its entry into Nothing, and a later row cannot restore it because
                    ' Equals(Nothing, format) is False.
                    If branchFormats.TryGetValue(branchName, existingFormat) AndAlso Not Equals(existingFormat, format) Then
                        format = Nothing
                    End If
                    branchFormats(branchName) = format
                End While
            Finally
                ' The reader is disposed before its command, and both are disposed even when a
                ' permission or configuration exception was thrown.
                If reader IsNot Nothing Then reader.Dispose()
                If command IsNot Nothing Then command.Dispose()
            End Try
        End Using

        ' Validate that the completed read still belongs to the same session before returning data.
        ct.ThrowIfCancellationRequested()
        ' Any change to user, branch, connection text or label state during the await turns the
        ' result into an exception instead of data.
        If sessionUser <> MdiMainFrm.UserLBL.Text OrElse
           sessionBranch <> loginBranchLabel.Text.Trim() OrElse
           sessionConnection <> Form1.DTConText.Text OrElse
           sessionBranchEnabled <> loginBranchLabel.Enabled Then
            Throw New UnauthorizedAccessException("Your ERP session has changed. Reopen the dashboard.")
        End If

        ' Branches without their own formatting use a fallback format.
        Dim distinctFormats = branchFormats.Values.Distinct().Take(2).ToArray()
        Dim fallbackFormat As Tuple(Of String, Integer) = Nothing
        ' A CompanyTBL row with a blank ComBranch supplies the fallback directly. Otherwise an
        ' empty table uses the main form's symbol and decimal boxes, one shared format is reused,
        ' and two or more leave the fallback Nothing.
        If Not branchFormats.TryGetValue("", fallbackFormat) Then
            If distinctFormats.Length = 0 Then
                fallbackFormat = Tuple.Create(MdiMainFrm.ComSymbolTextBox.Text.Trim(), DashboardPlaces(MdiMainFrm.ComDesimalPlsTextBox.Text))
            ElseIf distinctFormats.Length = 1 Then
                fallbackFormat = distinctFormats(0)
            End If
        End If
        For Each branchName In branchNames
            ' Only branches without their own row get the fallback; explicit formats and conflict
            ' markers are kept.
            If Not branchFormats.ContainsKey(branchName.Trim()) Then
                branchFormats(branchName.Trim()) = fallbackFormat
            End If
        Next
        ' The form's fields are set only after every check has passed, so a failed or cancelled
        ' read leaves the earlier values in place.
        Me.branchIds = branchIds
        Me.branchFormats = branchFormats
        DashboardMaySelectAll = allowAllBranches
        Me.sessionUser = sessionUser
        Me.sessionBranch = sessionBranch
        Me.sessionConnection = sessionConnection

        Return branchNames
    End Function


    Private Async Function ReadSummaryAsync(startDay As Date, endDay As Date, branchName As String, ct As CancellationToken) As Task(Of SummaryData)
        DashboardMoney(branchName)
        Dim data As New SummaryData()
        Using connection As New SqlConnection(Form1.DTConText.Text)
            Dim command As SqlCommand = Nothing
            Dim reader As SqlDataReader = Nothing
            Try
                command = connection.CreateCommand()
                ' The returned text is placed inside the IN list of both statements, and the
                ' command is passed along with the branch and dates.
                Dim branchQuery = DashboardBranchQuery(command, branchName, startDay, endDay)
                ' Half-open range: rows from @Start up to, but not including, @EndExclusive. The
                ' same predicate text is appended to both statements.
                Dim branchPredicate As String =
                    " FROM TransactionsTBL AS t
                          WHERE t.MDate >= @Start AND t.MDate < @EndExclusive AND t.MBranch IN (" & branchQuery & ") "
                ' First statement: one row per calendar day with Sales and Sales Return totals.
                ' COALESCE turns a null MNetTotal into zero.
                command.CommandText = "SELECT CONVERT(date, t.MDate),
                        SUM(CASE WHEN t.MVoucherType = 'Sales' THEN COALESCE(CAST(t.MNetTotal AS decimal(38,4)), 0) ELSE 0 END),
                        SUM(CASE WHEN t.MVoucherType = 'Sales Return' THEN COALESCE(CAST(t.MNetTotal AS decimal(38,4)), 0) ELSE 0 END)" &
                        branchPredicate & "AND t.MVoucherType IN ('Sales', 'Sales Return') GROUP BY CONVERT(date, t.MDate);
                 WITH ItemLines AS (
                     SELECT LTRIM(RTRIM(t.MItemName)) AS ItemName,
                            CAST(CASE WHEN UPPER(LTRIM(RTRIM(t.MModeOfItem))) = 'SERVICES' THEN t.MQty
                                      ELSE t.MQtyOUT END AS decimal(38,4)) AS SoldQuantity" &
                        branchPredicate & "AND t.MVoucherType = 'Sales')
                 SELECT TOP (10) ItemName, SUM(SoldQuantity) AS QuantitySold
                 FROM ItemLines
                 WHERE ItemName <> ''
                 GROUP BY ItemName
                 HAVING SUM(SoldQuantity) > 0
                 ORDER BY QuantitySold DESC, ItemName ASC;"

                Await connection.OpenAsync(ct)
                reader = Await command.ExecuteReaderAsync(ct)
                While Await reader.ReadAsync(ct)
                    Dim salesAmount As Decimal = reader.GetDecimal(1)
                    Dim returnAmount As Decimal = reader.GetDecimal(2)
                    data.Sales += salesAmount
                    data.Returns += returnAmount
                    ' GROUP BY on the date yields one row per day. A day with 500 sales and 120
                    ' returns adds 500 and 120 to the totals and stores 380 for that day.
                    data.Days.Add(reader.GetDateTime(0), salesAmount - returnAmount)
                End While

                ' Moves to the item ranking; without this call the loop would still read the daily
                ' rows.
                Await reader.NextResultAsync(ct)
                While Await reader.ReadAsync(ct)
                    ' Rows arrive already ranked, largest quantity first with ties by name, at
                    ' most ten. Services count MQty, other items MQtyOUT, and the query drops
                    ' blank names and non-positive totals.
                    data.Items.Add(New KeyValuePair(Of String, Decimal)(reader.GetString(0), reader.GetDecimal(1)))
                End While
            Finally
                If reader IsNot Nothing Then reader.Dispose()
                If command IsNot Nothing Then command.Dispose()
            End Try
        End Using

        ' Runs after the connection is closed, so the data is returned only if this call completes
        ' without throwing.
        CheckDashboardSession()
        Return data
    End Function

End Class
End Namespace
