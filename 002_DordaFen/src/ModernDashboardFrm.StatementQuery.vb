' Builds the header of a customer or supplier statement (branch scope, currency, company name and
' address) before its bills are read. ReadStatementAsync checks the caller's StatementChoices,
' resolves which branches the statement covers, then uses one open connection for the scope,
' company and bill reads, in that order. ReadStatementCompanyAsync reduces CompanyTBL rows to a
' single currency symbol, number pattern and address for those branches. The scope is checked
' again after the reads, and only then stored in loadedStatementSession.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net.Http
Imports System.Threading

Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits Form

    Private Async Function ReadStatementAsync(isSupplier As Boolean, branchName As String, employee As String,
                                             asAt As Date, ct As CancellationToken) As Task(Of StatementReport)
        Dim scope As New StatementChoices
        scope.CheckCurrent()
        asAt = asAt.Date

        ' The lower bound is the earliest date SQL Server's datetime type holds; asAt was already
        ' cut to midnight, so today itself passes.
        If asAt < #1/1/1753# OrElse asAt > Date.Today Then
            Throw New DashboardConfigurationException("Choose an As at date on or before today.")
        End If

        Dim report As New StatementReport
        Using connection As New SqlConnection(scope.ConnectionString)
            Await connection.OpenAsync(ct)
            Await ReadStatementScopeAsync(connection, scope, ct)

            Dim names As IEnumerable(Of String)
            ' No branch name means "all branches", which only accounts with MaySwitch get; a named
            ' branch must be a key of BranchIds, or the request is refused.
            If branchName Is Nothing AndAlso scope.MaySwitch Then
                names = scope.Branches
            ElseIf branchName IsNot Nothing AndAlso scope.BranchIds.ContainsKey(branchName) Then
                names = {branchName}
            Else
                Throw New UnauthorizedAccessException("Choose an enabled branch available to your account.")
            End If
            If names.Count > 2000 Then
                Throw New DashboardConfigurationException("Select one branch for this statement.")
            End If

            ' Passing branchName Is Nothing lets the company read fall back to the "Main Branch"
            ' and first-row address.
            Await ReadStatementCompanyAsync(connection, report, scope, names, branchName Is Nothing, ct)
            Await ReadStatementBillsAsync(
                connection, report, names.Select(Function(name) scope.BranchIds(name)), isSupplier,
                employee, asAt, ct)
        End Using

        ct.ThrowIfCancellationRequested()
        ' The scope is checked a second time after the awaited reads, so a report is returned and
        ' the session stored only if the scope is still current.
        scope.CheckCurrent()
        loadedStatementSession = scope
        Return report
    End Function

    Private Shared Async Function ReadStatementCompanyAsync(
        connection As SqlConnection, report As StatementReport, scope As StatementChoices,
        names As IEnumerable(Of String), allBranches As Boolean, ct As CancellationToken) As Task
        ' A branch maps to Nothing when its rows disagree on currency, which later makes that
        ' branch fail the single-currency check.
        Dim branches As New Dictionary(Of String, Tuple(Of String, Integer))(StringComparer.OrdinalIgnoreCase)
        Dim addresses As New Dictionary(Of String, Tuple(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Dim mainAddress As Tuple(Of String, String) = Nothing
        Using cmd = connection.CreateCommand()
            cmd.CommandText = "SELECT ComBranch, ComName, ComAddress, ComSymbol, ComDesimalPls FROM dbo.CompanyTBL ORDER BY ComID"
            Using reader = Await cmd.ExecuteReaderAsync(ct).ConfigureAwait(False)
                Do While Await reader.ReadAsync(ct).ConfigureAwait(False)
                    Dim branch = Convert.ToString(reader(0)).Trim()
                    Dim o = Tuple.Create(Convert.ToString(reader(3)).Trim(),
                                         DashboardPlaces(Convert.ToString(reader(4))))
                    Dim old As Tuple(Of String, Integer) = Nothing
                    If branches.TryGetValue(branch, old) AndAlso Not Object.Equals(old, o) Then o = Nothing
                    branches(branch) = o
                    Dim a = Tuple.Create(Convert.ToString(reader(1)).Trim(), Convert.ToString(reader(2)).Trim())
                    ' Only the first row with a non-empty name or address counts for each branch,
                    ' and the first such row overall becomes mainAddress.
                    If a.Item1.Length + a.Item2.Length > 0 AndAlso Not addresses.ContainsKey(branch) Then
                        addresses.Add(branch, a)
                        If mainAddress Is Nothing Then mainAddress = a
                    End If
                Loop
            End Using
        End Using

        Dim first As Tuple(Of String, Integer) = Nothing
        ' A blank-branch row supplies the default currency; otherwise one distinct currency is
        ' used, DefaultMoney if there are none, and Nothing if there are several.
        If Not branches.TryGetValue("", first) Then
            Dim options = branches.Values.Distinct().Take(2).ToList()
            If options.Count = 0 Then first = scope.DefaultMoney
            If options.Count = 1 Then first = options(0)
        End If
        Dim money As Tuple(Of String, Integer) = Nothing
        For Each branch In names
            Dim current As Tuple(Of String, Integer) = Nothing
            If Not branches.TryGetValue(branch, current) Then current = first
            If current Is Nothing OrElse
               (money IsNot Nothing AndAlso
                Not String.Equals(money.Item1, current.Item1, StringComparison.Ordinal)) Then
                Throw New DashboardConfigurationException(
                    "These branches do not have a single currency. Select one branch or check the company currency settings.")
            End If
            ' Branches must share a symbol but may differ in places; the largest wins, so ("$",2)
            ' and ("$",3) give "N3".
            If money Is Nothing OrElse current.Item2 > money.Item2 Then money = current
        Next
        report.MoneySymbol = money.Item1
        report.NumberPattern = "N" & money.Item2.ToString(Globalization.CultureInfo.InvariantCulture)
        ' Addresses are tried in branch-id order, with "Main Branch" first for all-branch
        ' statements.
        Dim choices As IEnumerable(Of String) = names.OrderBy(Function(name) scope.BranchIds(name))
        If allBranches Then choices = {"Main Branch"}.Concat(choices)
        Dim address = choices.Where(Function(name) addresses.ContainsKey(name)).
            Select(Function(name) addresses(name)).FirstOrDefault()
        If address Is Nothing AndAlso allBranches Then address = mainAddress
        ' Without any address row, the database name stands in for the company name and the
        ' address is blank.
        report.CompanyName = If(address Is Nothing, connection.Database, address.Item1)
        report.CompanyAddress = If(address Is Nothing, "", address.Item2)
    End Function

End Class
End Namespace
