' Loads saved e-invoice headers from SQL Server for a date range into the form's typed dataset,
' then narrows the bound list locally by company, branch and search text without querying again.
' ReadInvoiceHeaders fills a detached table, ApplyLoadedHeaders swaps it into the dataset and
' rebuilds both filter combos, and ApplyInvoiceFilters sets the binding source filter and
' reselects the previous invoice. The shared changingView flag is raised while code changes
' controls, so their change handlers return early; formReady keeps the handlers idle until Load
' has set the defaults. Date and revision changes only update the status text and take effect on
' the next load.
Imports System.ComponentModel
Imports System.Data.SqlClient

Namespace Global.DordaFen
Partial Public Class E_Invoice_MainFrm
    Inherits System.Windows.Forms.Form

    Private Sub E_Invoice_MainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Returning here keeps the designer from running the runtime setup.
        If Me.DesignMode OrElse LicenseManager.UsageMode = LicenseUsageMode.Designtime Then Return
        ' Held true so setting the pickers and combos below does not trigger filtering on an empty
        ' table.
        changingView = True
        ' Default range is the first day of the current month through today.
        FromDatePicker.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        ToDatePicker.Value = Date.Today
        CompanyFilterCombo.SelectedIndex = 0
        BranchFilterCombo.SelectedIndex = 0
        changingView = False
        formReady = True
        ClearSelectedInvoice()
        StatusLabel.Text = "Choose the issue dates, then click Load invoices."
    End Sub

    Private Sub ReadInvoiceHeaders(connectionString As String,
                                   fromDate As Date,
                                   untilDate As Date,
                                   latestOnly As Boolean,
                                   headers As DataTable)
        ' The date range is half-open, so a row dated exactly untilDate is excluded. With
        ' LatestOnly set, a header is kept only when no row with the same InvoiceUUID has a higher
        ' RevisionNo; revisions 1, 2 and 3 of one invoice yield only revision 3.
        Dim sql = "SELECT h.* " &
            "FROM dbo.E_Invoice_Header_V1 AS h " &
            "WHERE h.IssueDate >= @FromDate AND h.IssueDate < @UntilDate " &
            "AND (@LatestOnly = 0 OR NOT EXISTS (SELECT 1 FROM dbo.E_Invoice_Header_V1 AS newer " &
            "WHERE newer.InvoiceUUID = h.InvoiceUUID AND newer.RevisionNo > h.RevisionNo)) " &
            "ORDER BY h.IssueDate DESC, h.InvoiceNumber, h.RevisionNo DESC;"

        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand(sql, connection)
                ' SqlDbType.Date sends only the date part of each bound.
                command.Parameters.Add("@FromDate", SqlDbType.Date).Value = fromDate
                command.Parameters.Add("@UntilDate", SqlDbType.Date).Value = untilDate
                command.Parameters.Add("@LatestOnly", SqlDbType.Bit).Value = latestOnly
                Using adapter As New SqlDataAdapter(command)
                    ' Fill opens and closes the connection itself, and it adds rows to whatever
                    ' headers already holds.
                    adapter.Fill(headers)
                End Using
            End Using
        End Using
    End Sub

    Private Sub ApplyLoadedHeaders(headers As DataTable, company As String, branch As String, invoiceKey As String)
        ' Finally resets the flag even if Merge throws, so the handlers are not left muted.
        changingView = True
        Try
            ClearSelectedInvoice()
            E_Invoice_Header_V1BindingSource.RemoveFilter()
            Me.DordaFenDBDataSet.E_Invoice_Header_V1.Clear()
            ' MissingSchemaAction.Error makes Merge throw if headers has a column the typed table
            ' lacks.
            Me.DordaFenDBDataSet.E_Invoice_Header_V1.Merge(headers, False, MissingSchemaAction.Error)
            E_Invoice_Header_V1BindingSource.Sort = "IssueDate DESC, InvoiceNumber ASC, RevisionNo DESC"
            ' Company is filled before branch because PopulateFilter reads the company selection
            ' to limit the branch list.
            PopulateFilter(CompanyFilterCombo, "SourceCompanyKey", "All companies", company)
            PopulateFilter(BranchFilterCombo, "ERP_Branch", "All branches", branch)
        Finally
            changingView = False
        End Try
        ' Runs after the flag is cleared because ApplyInvoiceFilters sets and clears it itself.
        ApplyInvoiceFilters(invoiceKey)
    End Sub

    Private Sub PopulateFilter(combo As ComboBox, columnName As String, allText As String, previousValue As String)
        ' Duplicates are dropped ignoring case, so "North" and "north" appear once, in the
        ' spelling seen first.
        Dim values As New SortedSet(Of String)(StringComparer.CurrentCultureIgnoreCase)
        Dim companyText = SelectedFilterValue(CompanyFilterCombo)
        For Each row As DataRow In Me.DordaFenDBDataSet.E_Invoice_Header_V1.Rows
            ' Only branches of the selected company are listed; with "All companies", companyText
            ' is "" and every row counts.
            If columnName = "ERP_Branch" AndAlso companyText <> "" AndAlso Not String.Equals(Convert.ToString(row("SourceCompanyKey")), companyText, StringComparison.CurrentCultureIgnoreCase) Then Continue For
            Dim item = Convert.ToString(row(columnName))
            ' Values that convert to "" (blank or null) are left out of the list.
            If item <> "" Then values.Add(item)
        Next

        combo.Items.Clear()
        combo.Items.Add(allText)
        For Each item In values
            combo.Items.Add(item)
        Next
        combo.SelectedIndex = 0
        ' The scan starts at 1 so the "All" entry never matches; if previousValue is absent, the
        ' combo stays on index 0.
        For index = 1 To combo.Items.Count - 1
            If String.Equals(CStr(combo.Items(index)), previousValue, StringComparison.CurrentCultureIgnoreCase) Then
                combo.SelectedIndex = index
                Exit For
            End If
        Next
    End Sub

    Private Function SelectedFilterValue(combo As ComboBox) As String
        ' Index 0 ("All") and -1 (nothing selected) both mean no filter.
        Return If(combo.SelectedIndex > 0, Convert.ToString(combo.SelectedItem), "")
    End Function

    Private Sub CompanyFilterCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CompanyFilterCombo.SelectedIndexChanged
        If Not formReady OrElse changingView Then Return
        changingView = True
        Try
            ' The branch list is rebuilt for the new company and keeps the current branch only if
            ' that company has it.
            PopulateFilter(BranchFilterCombo, "ERP_Branch", "All branches", SelectedFilterValue(BranchFilterCombo))
        Finally
            changingView = False
        End Try
        ApplyInvoiceFilters(SelectedInvoiceKey())
    End Sub

    Private Sub LocalFiltersChanged(sender As Object, e As EventArgs) Handles BranchFilterCombo.SelectedIndexChanged, SearchTextBox.TextChanged
        If Not formReady OrElse changingView Then Return
        ApplyInvoiceFilters(SelectedInvoiceKey())
    End Sub

    Private Sub ClearFiltersButton_Click(sender As Object, e As EventArgs) Handles ClearFiltersButton.Click
        changingView = True
        Try
            CompanyFilterCombo.SelectedIndex = 0
            PopulateFilter(BranchFilterCombo, "ERP_Branch", "All branches", "")
            SearchTextBox.Clear()
        Finally
            changingView = False
        End Try
        ApplyInvoiceFilters(SelectedInvoiceKey())
    End Sub

    Private Sub LoadOptionsChanged(sender As Object, e As EventArgs) Handles FromDatePicker.ValueChanged, ToDatePicker.ValueChanged, LatestRevisionCheckBox.CheckedChanged
        ' Nothing is reloaded here; the message only asks the user to load again.
        If formReady AndAlso Not changingView AndAlso Not loadingHeaders Then StatusLabel.Text = "Date or revision options changed. Click Load invoices to apply them."
    End Sub

    Private Sub ApplyInvoiceFilters(previousKey As String)
        changingView = True
        Try
            Dim conditions As New List(Of String)
            Dim company = SelectedFilterValue(CompanyFilterCombo)
            Dim branch = SelectedFilterValue(BranchFilterCombo)
            ' Doubling quotes keeps the value a valid string literal in the filter expression, so
            ' O'Neil becomes 'O''Neil'.
            If company <> "" Then conditions.Add("[SourceCompanyKey] = '" & company.Replace("'", "''") & "'")
            If branch <> "" Then conditions.Add("[ERP_Branch] = '" & branch.Replace("'", "''") & "'")
            Dim search = SearchTextBox.Text.Trim()
            If search <> "" Then
                search = EscapeSearchText(search)
                ' ERP_VcNumber is converted to text so a number can match by substring; a match in
                ' any of the four columns keeps the row.
                conditions.Add("([InvoiceNumber] LIKE '%" & search & "%' OR [CustomerLegalName] LIKE '%" & search & "%' OR [ERP_Voucher] LIKE '%" & search & "%' OR Convert([ERP_VcNumber], 'System.String') LIKE '%" & search & "%')")
            End If

            ' An empty list joins to "", which removes the filter and shows every row.
            E_Invoice_Header_V1BindingSource.Filter = String.Join(" AND ", conditions)
            ' Reselects the previous invoice by key; if it was filtered out, the position is left
            ' as the binding source set it.
            For index = 0 To E_Invoice_Header_V1BindingSource.Count - 1
                Dim row As DataRow = DirectCast(E_Invoice_Header_V1BindingSource(index), DataRowView).Row
                If InvoiceKey(row) = previousKey Then
                    E_Invoice_Header_V1BindingSource.Position = index
                    Exit For
                End If
            Next

            InvoicesGroupBox.Text = "Saved invoices (" & E_Invoice_Header_V1BindingSource.Count.ToString() & ")"
            ' The "no match" prefix appears only when the count is zero, followed by
            ' loadedRangeText.
            StatusLabel.Text = If(E_Invoice_Header_V1BindingSource.Count = 0, "No invoices match the current filters. ", "") & loadedRangeText
        Finally
            changingView = False
        End Try
        ' Called after the flag is cleared, once the position is final.
        ShowSelectedInvoice()
    End Sub

End Class
End Namespace
