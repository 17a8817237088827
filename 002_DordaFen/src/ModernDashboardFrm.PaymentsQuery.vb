' Loads the data behind a dashboard payments view: user names for a filter, the shifts that touch
' a date range within a branch scope, and payment totals per account split into sales and returns.
' Each function opens its own SqlConnection from the connection string in Form1.DTConText, runs
' one query with the caller's cancellation token and maps the rows into a plain list. Branch
' scoping comes from DashboardBranchQuery, which is handed the command and both days and returns
' SQL text that is embedded in the query. CheckDashboardSession runs after each read finishes and
' before the result is returned.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading
Imports System.Threading.Tasks

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form


    Private Async Function ReadPaymentUsersAsync(ct As CancellationToken) As Task(Of List(Of String))
        CheckDashboardSession()
        ' Ordinal comparison drops only exact duplicates, so "Ann" and "ann" are both kept.
        Dim names As New HashSet(Of String)(StringComparer.Ordinal)
        Using conn As New SqlConnection(Form1.DTConText.Text)
            Using cmd = conn.CreateCommand()
                ' Null and whitespace-only names are excluded in SQL, but names with surrounding
                ' spaces still come back untrimmed.
                cmd.CommandText = "SELECT UserName FROM UserAcc2 WHERE NULLIF(LTRIM(RTRIM(UserName)), '') IS NOT NULL"
                Await conn.OpenAsync(ct)
                Using reader As SqlDataReader = Await cmd.ExecuteReaderAsync(ct)
                    While Await reader.ReadAsync(ct)
                        names.Add(reader.GetString(0))
                    End While
                End Using
            End Using
        End Using
        CheckDashboardSession()
        ' Sorting ignores case first, then breaks ties ordinally so the order is stable: "ann",
        ' "Bob", "Ann" becomes "Ann", "ann", "Bob".
        Return names.OrderBy(Function(name) name, StringComparer.OrdinalIgnoreCase).ThenBy(Function(name) name, StringComparer.Ordinal).ToList()
    End Function

    Private Async Function ReadPaymentShiftsAsync(startDay As Date, endDay As Date,
                                                  branchName As String, ct As CancellationToken) _
                                                    As Task(Of List(Of DashboardShift))
        Dim result As New List(Of DashboardShift)()
        Using conn As New SqlConnection(Form1.DTConText.Text)
            Using cmd = conn.CreateCommand()
                Dim scopedBranchesSql As String = DashboardBranchQuery(cmd, branchName, startDay, endDay)
                ' A shift qualifies only when the branch scope is non-empty. It must also have a
                ' transaction in a scoped branch, or have no transactions at all while
                ' @IncludeUnassigned is 1. Finally, its open period must overlap [@Start,
                ' @EndExclusive), with a null ClosingDate counted as still open, or it must have a
                ' scoped transaction dated in that range. MSShift is text, so blank or non-numeric
                ' values become NULL and never match a ShiftID.
                cmd.CommandText =
                "WITH ScopedBranches AS (" & scopedBranchesSql & ")
                 SELECT s.ShiftID, s.UserName, s.OpeningDate, s.ClosingDate, s.Status
                 FROM Shifts s WHERE EXISTS (SELECT 1 FROM ScopedBranches) AND (
                     EXISTS (SELECT 1 FROM TransactionSingleTBL t
                         WHERE TRY_CONVERT(int, NULLIF(LTRIM(RTRIM(t.MSShift)), '')) = s.ShiftID
                           AND t.MSBranch IN (SELECT BranchName FROM ScopedBranches))
                     OR (@IncludeUnassigned = 1 AND NOT EXISTS (SELECT 1 FROM TransactionSingleTBL t
                         WHERE TRY_CONVERT(int, NULLIF(LTRIM(RTRIM(t.MSShift)), '')) = s.ShiftID))
                 ) AND (
                     (s.OpeningDate < @EndExclusive AND (s.ClosingDate >= @Start OR s.ClosingDate IS NULL))
                     OR EXISTS (SELECT 1 FROM TransactionSingleTBL t
                         WHERE TRY_CONVERT(int, NULLIF(LTRIM(RTRIM(t.MSShift)), '')) = s.ShiftID
                           AND t.MSDate >= @Start AND t.MSDate < @EndExclusive
                           AND t.MSBranch IN (SELECT BranchName FROM ScopedBranches))
                 ) ORDER BY s.OpeningDate DESC, s.ShiftID DESC;"
                ' Shifts with no transactions are offered only when no branch is chosen and
                ' DashboardMaySelectAll is true.
                cmd.Parameters.Add("@IncludeUnassigned", SqlDbType.Bit).Value =
                    branchName Is Nothing AndAlso DashboardMaySelectAll
                Await conn.OpenAsync(ct)
                Using reader As SqlDataReader = Await cmd.ExecuteReaderAsync(ct)
                    While Await reader.ReadAsync(ct)
                        Dim shiftId As Integer = reader.GetInt32(0)
                        Dim shiftUser As String = Convert.ToString(reader(1))
                        If String.IsNullOrWhiteSpace(shiftUser) Then shiftUser = "User not recorded"
                        Dim openDate As String =
                            If(reader.IsDBNull(2), "Not recorded", reader.GetDateTime(2).ToString("dd MMM yyyy HH:mm"))
                        ' Convert.ToString turns a null Status into an empty string, so only a
                        ' Status of "Open" (any case, with spaces trimmed) gives "Still open". A
                        ' recorded ClosingDate on the next line overrides either default.
                        Dim closeDate As String =
                            If(String.Equals(Convert.ToString(reader(4)).Trim(), "Open", StringComparison.OrdinalIgnoreCase),
                               "Still open", "Not recorded")
                        If Not reader.IsDBNull(3) Then closeDate = reader.GetDateTime(3).ToString("dd MMM yyyy HH:mm")
                        ' Produces labels such as "#12 · Ann · Open <time> · Close Still open".
                        result.Add(New DashboardShift With {.Id = shiftId,
                            .Label = String.Format("#{0} · {1} · Open {2} · Close {3}", shiftId, shiftUser, openDate, closeDate)})
                    End While
                End Using
            End Using
        End Using
        CheckDashboardSession()
        Return result
    End Function

    Private Async Function ReadPaymentsAsync(startDay As Date, endDay As Date, branchName As String,
                                             ct As CancellationToken, Optional userName As String = Nothing,
                                             Optional shiftId As Integer? = Nothing) As Task(Of List(Of PaymentRow))
        DashboardMoney(branchName)
        Dim result As New List(Of PaymentRow)()
        Using conn As New SqlConnection(Form1.DTConText.Text)
            Using cmd = conn.CreateCommand()
                Dim branchSelection As String = DashboardBranchQuery(cmd, branchName, startDay, endDay)

                Dim extraFilters As String = ""
                If userName IsNot Nothing Then
                    ' The binary collation makes the match case- and accent-sensitive. The
                    ' DATALENGTH check is needed because SQL Server equality ignores trailing
                    ' spaces, so "Ann " would otherwise match "Ann".
                    extraFilters &= " AND t.MSUser COLLATE Latin1_General_100_BIN2 = @User COLLATE Latin1_General_100_BIN2
                            AND DATALENGTH(t.MSUser) = DATALENGTH(@User)"
                    cmd.Parameters.Add("@User", SqlDbType.VarChar, 100).Value = userName
                End If
                If shiftId IsNot Nothing Then
                    ' Uses the same text-to-int conversion as ReadPaymentShiftsAsync, so shift ids
                    ' picked from that list line up with the transactions here.
                    extraFilters &= " AND TRY_CONVERT(int, NULLIF(LTRIM(RTRIM(t.MSShift)), '')) = @Shift"
                    cmd.Parameters.Add("@Shift", SqlDbType.Int).Value = shiftId.Value
                End If

                ' CROSS APPLY turns each voucher into three rows: kind 0 cash, 1 bank and 2
                ' credit. A null amount becomes 0 and a null account becomes ''. GROUPING SETS
                ' yields one row per kind and account, plus a grand total row that exists even
                ' when there are no vouchers. Per-account counts include only vouchers with a
                ' nonzero amount, while the total counts every voucher. HAVING keeps the total row
                ' but drops accounts whose amounts were all zero. For example, a sale paid 60 cash
                ' and 40 bank gives a cash row (1, 60), a bank row (1, 40) and a total row (1,
                ' 100), listed total first.
                cmd.CommandText =
                "WITH Payments AS (
                    SELECT t.MSID, t.MSVoucherType, p.Kind, COALESCE(LTRIM(RTRIM(p.AccountName)), '') AS AccountName,
                           COALESCE(CAST(p.Amount AS decimal(38,6)), 0) AS Amount
                    FROM TransactionSingleTBL t
                    CROSS APPLY (VALUES (0, t.MSMOPCashAccount, t.MSMOPCashAmt),
                                        (1, t.MSMOPBankAccount, t.MSMOPBankAmt),
                                        (2, t.MSMOPCreditAccount, t.MSMOPCreditAmt)) p(Kind, AccountName, Amount)
                    WHERE t.MSVoucherType IN ('Sales', 'Sales Return') AND t.MSDate >= @Start AND t.MSDate < @EndExclusive
                      AND t.MSBranch IN (" & branchSelection & ")" & extraFilters & "
                 )
                 SELECT GROUPING(Kind) AS IsTotal, Kind, AccountName,
                        CASE WHEN GROUPING(Kind) = 1 THEN COUNT_BIG(DISTINCT MSID)
                             ELSE COUNT_BIG(DISTINCT CASE WHEN Amount <> 0 THEN MSID END) END AS VoucherCount,
                        COALESCE(SUM(CASE WHEN MSVoucherType = 'Sales' THEN Amount ELSE 0 END), 0),
                        COALESCE(SUM(CASE WHEN MSVoucherType = 'Sales Return' THEN Amount ELSE 0 END), 0)
                 FROM Payments GROUP BY GROUPING SETS ((Kind, AccountName), ())
                 HAVING GROUPING(Kind) = 1 OR COUNT_BIG(CASE WHEN Amount <> 0 THEN 1 END) > 0
                 ORDER BY IsTotal DESC, Kind, AccountName;"

                Await conn.OpenAsync(ct)
                Using reader As SqlDataReader = Await cmd.ExecuteReaderAsync(ct)
                    While Await reader.ReadAsync(ct)
                        ' GROUPING returns tinyint, hence GetByte. On the total row Kind is NULL,
                        ' but If short-circuits, so GetInt32 is never called for it.
                        Dim kind As String = If(reader.GetByte(0) = 1, "Total", PaymentKinds(reader.GetInt32(1)))
                        Dim account As String = Convert.ToString(reader(2))
                        ' A blank account is given a readable label, so a kind named "Cash"
                        ' becomes "Unassigned cash account".
                        If account.Length = 0 AndAlso kind <> "Total" Then
                            account = "Unassigned " & kind.ToLowerInvariant() & " account"
                        End If
                        ' COUNT_BIG maps to Int64, and the two sums are decimal(38,6), which maps
                        ' to Decimal.
                        result.Add(New PaymentRow With {.Kind = kind, .Account = account,
                            .Transactions = reader.GetInt64(3), .Sales = reader.GetDecimal(4), .Returns = reader.GetDecimal(5)})
                    End While
                End Using
            End Using
        End Using
        CheckDashboardSession()
        Return result
    End Function

End Class
End Namespace
