' Builds the bill lines of a customer or supplier statement from the ledger tables. The async
' method validates the optional employee filter, then reads unsettled bills up to the as-at date
' for the chosen branches. It groups the bills by account and totals each account's balance and
' bands. It fills the report's account list with every account whose balance is not zero.
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Globalization
Imports System.Drawing.Printing
Imports System.Net.Http
Imports System.Text
Imports Microsoft.Reporting.WinForms
Imports System.Runtime.InteropServices
Imports DordaFen.AiProjectQueryTool
Imports System.IO.Compression
Imports B = DordaFen.UiButtonFactory
Imports D = DordaFen.AppData

Namespace Global.DordaFen
Partial Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form


    Private Shared Async Function ReadStatementBillsAsync(connection As SqlClient.SqlConnection, report As StatementReport,
                                                          ids As IEnumerable(Of Integer), isSupplier As Boolean,
                                                          employee As String, asAt As Date, ct As CancellationToken) As Task
        Dim accounts As New Dictionary(Of Integer, StatementAccount)
        Using command = connection.CreateCommand()
            Dim branches As New List(Of String)
            For Each branchId In ids
                ' Branch ids become numbered parameters such as @Branch0 and @Branch1, so only the
                ' generated parameter names are joined into the SQL text.
                Dim parameterName = "@Branch" & branches.Count.ToString(CultureInfo.InvariantCulture)
                command.Parameters.Add(parameterName, SqlDbType.Int).Value = branchId
                branches.Add(parameterName)
            Next
            ' The batch returns two result sets: a single 1 or 0 flag saying whether the employee
            ' filter is blank or names an Employee ledger, then the bill rows. TOP (100001)
            ' fetches one row past the limit so the loop can detect an oversized report.
            command.CommandText =
                "SELECT CASE WHEN @Employee IS NULL OR EXISTS (SELECT 1 FROM dbo.LedgerHeadTbl
                WHERE LedLedgerType = 'Employee' AND LedName = @Employee) THEN 1 ELSE 0 END;
                SELECT TOP (100001) lh.LedID, lh.LedName, COALESCE(lh.LedDefaultSalesMan,''), lm.LedDate,
                    COALESCE(lm.LedBranch,''), COALESCE(lm.LedVoucherName,''), lm.LedVoucherNumber,
                    COALESCE(lm.LedDr,0), COALESCE(lm.LedCr,0), COALESCE(lm.LedSettledAmt,0),
                    COALESCE(lm.LedBalanceAmt,0), lm.LedStatus, COALESCE(lm.LedChqNo,'')
                FROM dbo.LedgerMainTBL lm INNER JOIN dbo.LedgerHeadTbl lh ON lh.LedName = lm.LedLedgerName AND lh.LedLedgerType = @Party
                WHERE lm.LedGroup = @Party AND lm.LedStatus = 'Non Settled' AND lm.LedDate < @EndExclusive
                    AND (@Employee IS NULL OR lh.LedDefaultSalesMan = @Employee)
                    AND (lm.LedVoucherType IS NULL OR lm.LedVoucherType NOT IN ('Sales Return','Purchase Return','Journal'))
                    AND EXISTS (SELECT 1 FROM dbo.BranchHeadTbl b WHERE b.BranchID IN (" & String.Join(",", branches) & ")
                        AND b.BranchIsEnable = 'Enable' AND b.BranchName = lm.LedBranch)
                ORDER BY lh.LedID, lm.LedDate, lm.LedID"
            ' The same label filters both the ledger group and the ledger head type, so both
            ' tables must agree on the party kind.
            command.Parameters.Add("@Party", SqlDbType.NVarChar, 50).Value = If(isSupplier, "Supplier", "Customer")
            ' The end is exclusive, so an as-at date of 31 March becomes 1 April and includes
            ' bills from any time on 31 March.
            command.Parameters.Add("@EndExclusive", SqlDbType.Date).Value = asAt.AddDays(1)
            ' A missing employee is treated as empty only for this length check. The parameter
            ' itself still receives DBNull, which switches off the employee filter.
            Dim selectedEmployee = If(employee, String.Empty)
            If selectedEmployee.Length > 100 Then Throw New DashboardConfigurationException("Choose an employee from the list.")
            command.Parameters.Add("@Employee", SqlDbType.NVarChar, 100).Value = If(CObj(employee), DBNull.Value)
            Using reader = Await command.ExecuteReaderAsync(ct).ConfigureAwait(False)
                Await reader.ReadAsync(ct).ConfigureAwait(False)
                ' A flag of 0 means a named employee has no Employee ledger head, so the request
                ' is rejected before any bills are read.
                If reader.GetInt32(0) = 0 Then Throw New DashboardConfigurationException("Choose an employee from the list.")
                Await reader.NextResultAsync(ct).ConfigureAwait(False)
                Dim count = 0
                Do While Await reader.ReadAsync(ct).ConfigureAwait(False)
                    ct.ThrowIfCancellationRequested()
                    count += 1
                    If count > 100000 Then Throw New DashboardConfigurationException("This report has too many bill lines. Select one branch or employee and try again.")
                    Dim accountId = reader.GetInt32(0)
                    Dim account As StatementAccount = Nothing
                    ' Rows arrive ordered by account id, but the dictionary alone does the
                    ' grouping, so the ordering is not required for correctness.
                    If Not accounts.TryGetValue(accountId, account) Then
                        account = New StatementAccount With {.Id = accountId, .Name = reader.GetString(1), .Employee = reader.GetString(2)}
                        accounts.Add(accountId, account)
                    End If
                    Dim billDate = reader.GetDateTime(3).Date
                    ' Days is the bill's age at the as-at date: a bill dated 1 March on a 31 March
                    ' statement gives 30. Suppliers take the credit column as the amount and
                    ' customers take the debit column.
                    Dim bill As New StatementBill With {
                      .BillDate = billDate,
                      .Days = (asAt - billDate).Days,
                      .Branch = reader.GetString(4),
                      .Voucher = reader.GetString(5),
                      .Number = Convert.ToString(reader(6), CultureInfo.InvariantCulture),
                      .Amount = Convert.ToDecimal(reader(If(isSupplier, 8, 7))),
                      .Settled = Convert.ToDecimal(reader(9)),
                      .Outstanding = Convert.ToDecimal(reader(10)),
                      .Status = reader.GetString(11),
                      .Reference = Convert.ToString(reader(12))}
                    account.Bills.Add(bill)
                    account.Balance += bill.Outstanding
                    ' Outstanding goes both to the running balance and to the ageing bucket
                    ' selected by the bill's Band.
                    account.Bands(bill.Band) += bill.Outstanding
                Loop
            End Using
        End Using
        ' Accounts that net to zero are dropped. The rest are sorted by name, ignoring case in the
        ' current culture, with the id breaking ties between equal names.
        report.Accounts = accounts.Values.Where(Function(account) account.Balance <> 0D).OrderBy(Function(account) account.Name, StringComparer.CurrentCultureIgnoreCase).ThenBy(Function(account) account.Id).ToList()
    End Function

End Class
End Namespace
