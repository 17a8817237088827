' Loads one customer or supplier ledger row and its lookup lists from SQL Server, checks that the
' user may edit that kind of party, and turns edited control text back into typed column values to
' find what changed. LoadParty opens a single connection, reads the row through ReadPartyRow,
' passes its ledger type to EnsureEditAllowed, and then fills the tax, state, area and employee
' lists through ReadLookup. On save, CaptureChanges walks the column-to-control map from
' GetPartyEditors, parses changed text with ParsePartyValue, and compares it with the stored value
' through SameValue. Both loadedControlText and originalValues, keyed by column name, must be
' filled before CaptureChanges runs, because it indexes them for every editor.
Imports System.Data.SqlClient
Imports System.ComponentModel

Namespace Global.DordaFen
Partial Public Class EditPartyHead
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts from the typed ledger table and adds PartyCountry and PartyCategory as string columns
    ''' only when that table lacks them, giving each a 100-character MaxLength that a length check
    ''' can read.
    ''' </summary>
    Private Shared Function CreatePartySchema() As DataTable
        Dim schema As New DordaFenDBDataSet.LedgerHeadTblDataTable()
        For Each columnName In {"PartyCountry", "PartyCategory"}
            If Not schema.Columns.Contains(columnName) Then
                schema.Columns.Add(columnName, GetType(String)).MaxLength = 100
            End If
        Next
        Return schema
    End Function

    Private isLoading As Boolean = True
    Private connectionString As String = String.Empty
    Private partyType As String = String.Empty

    ''' <summary>
    ''' Holds each editor's text as it was shown after loading, keyed case-insensitively by column
    ''' name; CaptureChanges reads it for every key of GetPartyEditors, so a missing key throws
    ''' KeyNotFoundException.
    ''' </summary>
    Private ReadOnly loadedControlText As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly previousAddressValues As New Dictionary(Of TextBox, String)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds a new case-insensitive map from database column name to editing control on every
    ''' call. Add throws on a repeated key, so each column may appear only once. Any key that is not
    ''' a column of partySchema makes ParsePartyValue throw "Unknown party field." as soon as that
    ''' control's text changes.
    ''' </summary>
    Private Function GetPartyEditors() As Dictionary(Of String, Control)
        Dim editors As New Dictionary(Of String, Control)(StringComparer.OrdinalIgnoreCase)
        editors.Add("LedName", LedNameTxt)
        editors.Add("LedgID", LedIdTxt)
        editors.Add("LedDisplayName", DisplayNameTxt)
        editors.Add("LedTaxReg", TaxRegNo)
        editors.Add("LedMobNo", MobNoTxt)
        editors.Add("LedEmail", EmailTxt)
        editors.Add("LedAddress", AddressTxt)
        editors.Add("LedDescription", DescriptionTxt)
        editors.Add("LedState", LedStateComboBox)
        editors.Add("LedStateID", StateCodeTxt)
        editors.Add("LedArea", AreaCmb)
        editors.Add("DefTAXCatShortNo", ComboBox1)
        editors.Add("LedCreditLimitAmt", CreditLimitAmtTxt)
        editors.Add("LedCreditLimitAmtPermission", CreditLimitAmtAction)
        editors.Add("LedCreditDaysLimit", CreditLimitDaysTxt)
        editors.Add("LedCreditDaysPermission", CriditDaysAction)
        editors.Add("LedDefaultPricelist", PriceListCmb)
        editors.Add("LedDefaultMOP", MOPCmb)
        editors.Add("LedDefaultDiscPer", DiscPerTxt)
        editors.Add("LedDefaultSalesMan", ComboBox2)
        editors.Add("LedShelfRent", ShelfRentTXT)
        editors.Add("LedFixedLine", Fixlinetxt)
        editors.Add("LedDefTaxCalculation", DefTaxCalcCmb)
        editors.Add("CRIdentifier", CRTxt)
        editors.Add("Street", StreetTXT)
        editors.Add("Block", BlockTXT)
        editors.Add("Building", BldgTXT)
        editors.Add("RoomUnit", FlatTXT)
        editors.Add("City", CityTXT)
        editors.Add("CountryCode", CountryCodeTXT)
        editors.Add("PartyCountry", CountryTxt)
        editors.Add("PartyCategory", PartyCategoryCmb)
        Return editors
    End Function

    ''' <summary>
    ''' A visible PartyHead form takes precedence: if its grid has no usable row, the result is
    ''' Nothing and ChartOfAccounts is never consulted.
    ''' </summary>
    Private Function GetSelectedPartyRow() As DataRow
        Dim partyHead = Application.OpenForms.OfType(Of PartyHead).FirstOrDefault(Function(form) form.Visible)
        If partyHead IsNot Nothing Then Return BoundPartyRow(partyHead.LedgerHeadTblDataGridView)

        Dim chartOfAccounts = Application.OpenForms.OfType(Of ChartOfAccounts).
            FirstOrDefault(Function(form) form.Visible)
        If chartOfAccounts IsNot Nothing Then Return BoundPartyRow(chartOfAccounts.LedgerHeadTblDataGridView)

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a row only when the current grid row is bound to a DataRowView whose table has a
    ''' LedID column; unbound grids, or tables without that column, yield Nothing.
    ''' </summary>
    Private Shared Function BoundPartyRow(grid As DataGridView) As DataRow
        If grid.CurrentRow Is Nothing Then Return Nothing
        Dim rowView = TryCast(grid.CurrentRow.DataBoundItem, DataRowView)
        If rowView Is Nothing OrElse Not rowView.Row.Table.Columns.Contains("LedID") Then Return Nothing
        Return rowView.Row
    End Function

    ''' <summary>
    ''' Clearing the filter and member before swapping the data source keeps a previous table's
    ''' filter expression or member name from being applied to the new table.
    ''' </summary>
    Private Shared Sub BindLookup(source As BindingSource, table As DataTable)
        source.Filter = Nothing
        source.DataMember = String.Empty
        source.DataSource = table
    End Sub

    ''' <summary>
    ''' Makes sure a combo can show value. An empty value clears the selection. A value already
    ''' found by FindStringExact is left alone. Otherwise a bound combo gets a new row in the
    ''' DataView's table, but only when that table has the DisplayMember column, and an unbound
    ''' combo gets a plain item; other data sources are left unchanged. Value must not be Nothing,
    ''' since its Length is read first.
    ''' </summary>
    Private Shared Sub EnsureComboValue(combo As ComboBox, value As String)
        If value.Length = 0 Then
            combo.SelectedIndex = -1
            Return
        End If

        If combo.FindStringExact(value) >= 0 Then Return
        Dim source = TryCast(combo.DataSource, BindingSource)
        If source IsNot Nothing Then
            Dim view = TryCast(source.List, DataView)
            If view IsNot Nothing AndAlso view.Table.Columns.Contains(combo.DisplayMember) Then
                Dim row = view.Table.NewRow()
                row(combo.DisplayMember) = value
                view.Table.Rows.Add(row)
            End If
        ElseIf combo.DataSource Is Nothing Then
            combo.Items.Add(value)
        End If
    End Sub

    ''' <summary>
    ''' The party row is read first because its ledger type decides both the permission check and
    ''' the tax list. All reads share the one connection opened here, with no transaction, and the
    ''' connection is disposed when the result is built.
    ''' </summary>
    Private Shared Function LoadParty(connectionText As String, id As Integer,
                                      userName As String, country As String,
                                      columns As String()) As PartyLoadResult
        Using connection As New SqlConnection(connectionText)
            connection.Open()
            Dim row = ReadPartyRow(connection, Nothing, id, columns, False)
            Dim ledgerType = Convert.ToString(row("LedLedgerType"), Globalization.CultureInfo.InvariantCulture)
            EnsureEditAllowed(connection, Nothing, userName, ledgerType)
            ' For example, ledger type "supplier" selects INPUT tax categories; "Customer", the
            ' only other type EnsureEditAllowed lets through, selects OUTPUT.
            Dim taxType = If(ledgerType.Equals("Supplier", StringComparison.OrdinalIgnoreCase),
                             "INPUT", "OUTPUT")
            Return New PartyLoadResult With {
                .Party = row,
                .Taxes = ReadLookup(connection,
                    "SELECT TAXCatShorName FROM dbo.TaxCategoryHead WHERE TAXCatShortNo = @Value ORDER BY TAXCatShorName",
                    New SqlParameter("@Value", SqlDbType.VarChar, 50) With {.Value = taxType}),
                .States = ReadLookup(connection,
                    "SELECT StState FROM dbo.StateListTBL WHERE StateCountry = @Value ORDER BY StState",
                    New SqlParameter("@Value", SqlDbType.VarChar, 100) With {.Value = country}),
                .Areas = ReadLookup(connection,
                    "SELECT PartyAreaName FROM dbo.AreaPartyTBL ORDER BY PartyAreaName"),
                .Employees = ReadLookup(connection,
                    "SELECT LedName FROM dbo.LedgerHeadTbl WHERE LedLedgerType = 'Employee' ORDER BY LedName")
            }
        End Using
    End Function

    ''' <summary>
    ''' Every parameter is attached to this command, so a SqlParameter instance passed here cannot
    ''' be added to another command afterwards. The result is a new, untyped DataTable holding
    ''' whatever columns the query returns.
    ''' </summary>
    Private Shared Function ReadLookup(connection As SqlConnection, sql As String,
                                       ParamArray parameters As SqlParameter()) As DataTable
        Using command As New SqlCommand(sql, connection)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.AddRange(parameters)
            Using adapter As New SqlDataAdapter(command)
                Dim table As New DataTable()
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function

    ''' <summary>
    ''' LedID and LedLedgerType are always selected first, followed by each requested column wrapped
    ''' in brackets, so every name must be a real column of LedgerHeadTbl. With lockRow, UPDLOCK and
    ''' HOLDLOCK keep the row locked until the given transaction ends.
    ''' </summary>
    Private Shared Function ReadPartyRow(connection As SqlConnection,
                                         transaction As SqlTransaction,
                                         id As Integer, columns As IEnumerable(Of String),
                                         lockRow As Boolean) As DataRow
        Dim columnText = String.Join(", ", columns.Select(
            Function(name) "[" & name & "]"))
        Dim sql = "SELECT [LedID], [LedLedgerType], " & columnText &
            " FROM dbo.LedgerHeadTbl" &
            If(lockRow, " WITH (UPDLOCK, HOLDLOCK)", String.Empty) &
            " WHERE LedID = @Id"
        Using command As New SqlCommand(sql, connection, transaction)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.Add("@Id", SqlDbType.Int).Value = id
            Using reader = command.ExecuteReader()
                Dim table As New DataTable()
                table.Load(reader)
                ' Both a vanished row and an unexpected duplicate ID end here, so callers get
                ' exactly one row or an exception.
                If table.Rows.Count <> 1 Then
                    Throw New InvalidOperationException("This party no longer exists. Close and reopen the party list.")
                End If
                Return table.Rows(0)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Only Customer and Supplier map to a permission voucher; any other ledger type is rejected
    ''' before the database is queried. Every matching UsrPrmiss row must read "Allow" after
    ''' trimming, ignoring case. For example, rows "Allow " and "Deny" pass the first check and
    ''' throw on the second.
    ''' </summary>
    Private Shared Sub EnsureEditAllowed(connection As SqlConnection,
                                         transaction As SqlTransaction,
                                         userName As String, ledgerType As String)
        Dim permissionVoucher As String
        If ledgerType.Equals("Customer", StringComparison.OrdinalIgnoreCase) Then
            permissionVoucher = "Customers"
        ElseIf ledgerType.Equals("Supplier", StringComparison.OrdinalIgnoreCase) Then
            permissionVoucher = "Suppliers"
        Else
            Throw New InvalidOperationException("This form can edit only customers and suppliers.")
        End If

        Using command As New SqlCommand(
            "SELECT PEdit FROM dbo.UsrPrmiss WHERE PerUserName = @UserName AND PVoucher = @Voucher",
            connection, transaction)
            command.CommandTimeout = DatabaseTimeout
            command.Parameters.Add("@UserName", SqlDbType.VarChar, 100).Value = userName
            command.Parameters.Add("@Voucher", SqlDbType.VarChar, 100).Value = permissionVoucher
            ' Records whether any row came back, so an unconfigured user gets a different message
            ' from a denied one.
            Dim hasPermission = False
            Using reader = command.ExecuteReader()
                While reader.Read()
                    hasPermission = True
                    If Not String.Equals(Convert.ToString(reader.Item(0),
                            Globalization.CultureInfo.InvariantCulture).Trim(),
                        "Allow", StringComparison.OrdinalIgnoreCase) Then
                        Throw New UnauthorizedAccessException("User permission denied.")
                    End If
                End While
            End Using
            If Not hasPermission Then
                Throw New UnauthorizedAccessException("Edit permission is not configured for this user.")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Copies every column of the row into a case-insensitive dictionary, keeping DBNull values as
    ''' they are.
    ''' </summary>
    Private Shared Function RowValues(row As DataRow) As Dictionary(Of String, Object)
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each column As DataColumn In row.Table.Columns
            values(column.ColumnName) = row(column)
        Next
        Return values
    End Function

    Private Sub SetBusy(busy As Boolean)
        UseWaitCursor = busy
        ' Saving stays disabled after the busy period ends until originalValues has been set.
        saveclose.Enabled = Not busy AndAlso originalValues IsNot Nothing
        TabControl1.Enabled = Not busy
        LedNameTxt.ReadOnly = busy
        LedIdTxt.ReadOnly = busy
        DisplayNameTxt.ReadOnly = busy
    End Sub

    ''' <summary>
    ''' The checks for blank and padded text come before any parsing. Only the name and ID are
    ''' checked for surrounding spaces, while the display name is only required. The name "Cash" is
    ''' refused in any letter case.
    ''' </summary>
    Private Function CaptureChanges() As Dictionary(Of String, Object)
        If String.IsNullOrWhiteSpace(LedNameTxt.Text) OrElse
            String.IsNullOrWhiteSpace(LedIdTxt.Text) OrElse
            String.IsNullOrWhiteSpace(DisplayNameTxt.Text) Then
            Throw New InvalidOperationException("Please fill the party name, ID and display name.")
        End If
        If LedNameTxt.Text <> LedNameTxt.Text.Trim() OrElse LedIdTxt.Text <> LedIdTxt.Text.Trim() Then
            Throw New InvalidOperationException("Party name and ID cannot start or end with spaces.")
        End If
        If LedNameTxt.Text.Equals("Cash", StringComparison.OrdinalIgnoreCase) OrElse
            LedIdTxt.Text.Equals("Cash", StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Cash ledger already exists.")
        End If

        Dim changes As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' The first test skips controls whose text is unchanged, so a stored value that would fail
        ' parsing does not block saving other fields. For example, a credit limit loaded as
        ' "100.00" and retyped as "100" parses to 100D, which Decimal.Equals treats as equal to
        ' 100.00D, so it is not reported as a change.
        For Each item In GetPartyEditors()
            If String.Equals(item.Value.Text, loadedControlText(item.Key), StringComparison.Ordinal) Then Continue For
            Dim value = ParsePartyValue(item.Key, item.Value.Text)
            If Not SameValue(value, originalValues(item.Key)) Then changes.Add(item.Key, value)
        Next
        Return changes
    End Function

    ''' <summary>
    ''' Only PartyCountry and PartyCategory are trimmed and turned into DBNull when blank; other
    ''' text columns keep their spaces, and empty text stays an empty string.
    ''' </summary>
    Private Shared Function ParsePartyValue(columnName As String, text As String) As Object
        If columnName = "PartyCountry" OrElse columnName = "PartyCategory" Then
            text = text.Trim()
            If text.Length = 0 Then Return DBNull.Value
        End If

        Dim column = partySchema.Columns(columnName)
        If column Is Nothing Then
            Throw New InvalidOperationException("Unknown party field.")
        End If
        If column.DataType Is GetType(Decimal) Then
            Dim amount As Decimal
            ' NumberStyles.Number with the current culture accepts thousands separators and signs,
            ' so a typed minus sign parses and then fails the range check below.
            If Not Decimal.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, amount) Then
                Throw New InvalidOperationException(columnName & " must contain a valid amount.")
            End If
            ' The rounding test rejects a fifth decimal place, as in 12.34567, which rounds to
            ' 12.3457 and so differs from the input.
            If amount < 0D OrElse amount > 922337203685477.5807D OrElse amount <> Decimal.Round(amount, 4) Then
                Throw New InvalidOperationException(columnName & " requires a non-negative amount with at most four decimal places.")
            End If
            If columnName = "LedDefaultDiscPer" AndAlso amount > 100D Then
                Throw New InvalidOperationException("Discount percentage cannot exceed 100.")
            End If
            Return amount
        ElseIf column.DataType Is GetType(Integer) Then
            Dim days As Integer
            If Not Integer.TryParse(text, Globalization.NumberStyles.Integer, Globalization.CultureInfo.CurrentCulture, days) OrElse days < 0 Then
                Throw New InvalidOperationException("Credit limit days must be a non-negative whole number.")
            End If
            Return days
        End If

        ' MaxLength is checked only when positive, because a DataColumn without a limit reports
        ' -1.
        If column.MaxLength > 0 AndAlso text.Length > column.MaxLength Then
            Throw New InvalidOperationException(columnName & " cannot exceed " & column.MaxLength.ToString(Globalization.CultureInfo.InvariantCulture) & " characters.")
        End If
        Return text
    End Function

    ''' <summary>
    ''' Nothing and DBNull count as equal to each other. Strings compare ordinally, so a change of
    ''' letter case counts as a change. Other values use Equals, which depends on type, so a boxed
    ''' Integer 5 does not equal a boxed Decimal 5.
    ''' </summary>
    Private Shared Function SameValue(first As Object, second As Object) As Boolean
        If Convert.IsDBNull(first) OrElse first Is Nothing Then Return Convert.IsDBNull(second) OrElse second Is Nothing
        If Convert.IsDBNull(second) OrElse second Is Nothing Then Return False
        If TypeOf first Is String AndAlso TypeOf second Is String Then Return String.Equals(CType(first, String), CType(second, String), StringComparison.Ordinal)
        Return first.Equals(second)
    End Function

End Class
End Namespace
