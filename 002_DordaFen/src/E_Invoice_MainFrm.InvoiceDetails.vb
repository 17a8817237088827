' Backs the invoice review form: it loads saved e-invoice headers for a date range, shows one
' selected revision, and fetches that revision's items and VAT breakdown. Database reads run on a
' worker thread through Task.Run and fill cloned tables. Results are merged into the bound dataset
' only back on the UI thread. The shared counter detailRequest is raised by every clear, reload
' and close. Each detail load remembers the value it started with and drops its result if the
' counter has moved. The flags loadingHeaders, formReady and changingView stop selection changes
' from starting detail loads while the header list is being rebuilt.
Namespace Global.DordaFen
Partial Public Class E_Invoice_MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles apostrophes so the text can sit inside a quoted filter literal. Wraps bracket,
    ''' percent and asterisk characters in brackets so a LIKE pattern matches them literally, so
    ''' "50%" becomes "50[%]".
    ''' </summary>
    Private Function EscapeSearchText(value As String) As String
        Dim escaped As New Text.StringBuilder()
        For Each character As Char In value
            Select Case character
                Case "'"c
                    escaped.Append("''")
                Case "["c
                    escaped.Append("[[]")
                Case "]"c
                    escaped.Append("[]]")
                Case "%"c
                    escaped.Append("[%]")
                Case "*"c
                    escaped.Append("[*]")
                Case Else
                    escaped.Append(character)
            End Select
        Next

        Return escaped.ToString()
    End Function

    ''' <summary>
    ''' Identifies one revision of one invoice as "uuid/revision", so revision 3 ends in "/3". The
    ''' invariant culture keeps the number's text the same on every machine, because keys are
    ''' compared as strings.
    ''' </summary>
    Private Function InvoiceKey(row As DataRow) As String
        Return Convert.ToString(row("InvoiceUUID")) & "/" & Convert.ToString(row("RevisionNo"), System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Returns an empty string when nothing is selected, so comparisons against a real key then
    ''' fail.
    ''' </summary>
    Private Function SelectedInvoiceKey() As String
        Dim rowView = TryCast(E_Invoice_Header_V1BindingSource.Current, DataRowView)
        If rowView Is Nothing Then
            Return ""
        End If

        Return InvoiceKey(rowView.Row)
    End Function

    Private Sub E_Invoice_Header_V1BindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles E_Invoice_Header_V1BindingSource.CurrentChanged
        ' Skips detail loads while the form is starting up, the view is being changed, or headers
        ' are being reloaded. The binding source moves its current row several times during those
        ' steps.
        If formReady AndAlso Not changingView AndAlso Not loadingHeaders Then
            ShowSelectedInvoice()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it touches only the two passed tables and never the bound
    ''' dataset or any control. One open connection serves both queries. The command is reused with
    ''' its parameters kept and only its text swapped.
    ''' </summary>
    Private Sub ReadInvoiceDetails(connectionString As String, invoiceUuid As Guid, revision As Integer, items As DataTable, vat As DataTable)
        Using connection As New SqlClient.SqlConnection(connectionString)
            connection.Open()

            Using command As New SqlClient.SqlCommand("SELECT * FROM dbo.E_Invoice_Items_V1 WHERE InvoiceUUID = @InvoiceUUID AND RevisionNo = @RevisionNo ORDER BY LineNumber;", connection)
                command.Parameters.Add("@InvoiceUUID", SqlDbType.UniqueIdentifier).Value = invoiceUuid
                command.Parameters.Add("@RevisionNo", SqlDbType.Int).Value = revision

                Using adapter As New SqlClient.SqlDataAdapter(command)
                    adapter.Fill(items)
                End Using

                command.CommandText = "SELECT * FROM dbo.E_Invoice_VATBreakdown_V1 WHERE InvoiceUUID = @InvoiceUUID AND RevisionNo = @RevisionNo ORDER BY VATCategory, VATRate;"
                Using adapter As New SqlClient.SqlDataAdapter(command)
                    adapter.Fill(vat)
                End Using
            End Using
        End Using
    End Sub

    Private Sub ApplyInvoiceDetails(items As DataTable, vat As DataTable)
        ' Passing False as preserveChanges lets incoming values overwrite rows that match on
        ' primary key. MissingSchemaAction.Error throws on an unknown column instead of quietly
        ' adding it to the bound table.
        DordaFenDBDataSet.E_Invoice_Items_V1.Merge(items, False, MissingSchemaAction.Error)
        DordaFenDBDataSet.E_Invoice_VATBreakdown_V1.Merge(vat, False, MissingSchemaAction.Error)

        E_Invoice_Items_V1BindingSource.Sort = "LineNumber ASC"
        E_Invoice_VATBreakdown_V1BindingSource.Sort = "VATCategory ASC, VATRate ASC"

        ItemsTabPage.Text = "Items (" & items.Rows.Count.ToString() & ")"
        VATTabPage.Text = "VAT breakdown (" & vat.Rows.Count.ToString() & ")"
        ' The two parts join into one message. For example, 0 items and 4 VAT rows read "No saved
        ' items for this revision. Saved details loaded for the selected revision."
        DetailStatusLabel.Text = If(items.Rows.Count = 0, "No saved items for this revision. ", "") &
            If(vat.Rows.Count = 0, "No saved VAT breakdown for this revision.", "Saved details loaded for the selected revision.")
        ' Uses a warning colour when either table came back empty.
        DetailStatusLabel.ForeColor = If(items.Rows.Count = 0 OrElse vat.Rows.Count = 0, Color.SaddleBrown, Color.FromArgb(61, 78, 96))
    End Sub

    Private Sub ClearSelectedInvoice()
        ' Raising the counter makes any detail load still running discard its result when it
        ' returns.
        detailRequest += 1
        displayedInvoiceKey = ""

        DordaFenDBDataSet.E_Invoice_Items_V1.Clear()
        DordaFenDBDataSet.E_Invoice_VATBreakdown_V1.Clear()

        ' Unbinds the grid before disposing its old table, so the grid never holds a disposed
        ' source.
        Dim oldHeaderDetailsTable = TryCast(HeaderDetailsDataGridView.DataSource, DataTable)
        HeaderDetailsDataGridView.DataSource = Nothing
        If oldHeaderDetailsTable IsNot Nothing Then
            oldHeaderDetailsTable.Dispose()
        End If
        SelectedInvoiceLabel.Text = "Select an invoice to review its saved details."
        InvoiceUuidTextBox.Clear()
        SelectedTotalsLabel.Text = ""
        ItemsTabPage.Text = "Items"
        VATTabPage.Text = "VAT breakdown"
        DetailStatusLabel.Text = "No invoice selected."
        DetailStatusLabel.ForeColor = Color.FromArgb(61, 78, 96)
    End Sub

    Private Function FormatFieldValue(value As Object, Optional fieldName As String = "") As String
        If value Is Nothing OrElse Convert.IsDBNull(value) Then
            Return ""
        ElseIf TypeOf value Is Decimal AndAlso fieldName = "CurrencyExchangeRate" Then
            Return DirectCast(value, Decimal).ToString("0.############################")
        ElseIf TypeOf value Is Decimal Then
            ' N3 uses the current culture, so 1234.5 shows as 1,234.500 under en-US.
            Return DirectCast(value, Decimal).ToString("N3")
        ElseIf TypeOf value Is Date AndAlso fieldName.EndsWith("Date", StringComparison.Ordinal) Then
            Return DirectCast(value, Date).ToString("yyyy-MM-dd")
        ElseIf TypeOf value Is Date AndAlso fieldName = "CreatedUtc" Then
            Return DirectCast(value, Date).ToString("yyyy-MM-dd HH:mm:ss.fff 'UTC'")
        ElseIf TypeOf value Is Date Then
            Return DirectCast(value, Date).ToString("yyyy-MM-dd HH:mm:ss")
        ElseIf TypeOf value Is TimeSpan Then
            ' Shows hours, minutes and seconds only, so any whole days in the span are not shown.
            Return DirectCast(value, TimeSpan).ToString("hh\:mm\:ss")
        Else
            Return Convert.ToString(value)
        End If
    End Function

    Private Sub SetupWorkflowButton_Click(sender As Object, e As EventArgs) Handles SetupWorkflowButton.Click
        If loadingHeaders Then
            Return
        End If

        Dim selectedRow = TryCast(E_Invoice_Header_V1BindingSource.Current, DataRowView)
        Using setupForm As New E_Invoice_SetupFrm()
            ' With no selection, it opens setup with the main form's connection text and blank
            ' keys. Otherwise it passes the connection used for the last load and the selected
            ' row's company, branch and VAT number.
            setupForm.Configure(If(selectedRow Is Nothing, Form1.DTConText.Text, reviewConnectionString),
                                If(selectedRow Is Nothing, "", Convert.ToString(selectedRow("SourceCompanyKey"))),
                                If(selectedRow Is Nothing, "", Convert.ToString(selectedRow("SourceBranchKey"))),
                                If(selectedRow Is Nothing, "", Convert.ToString(selectedRow("SupplierVATNumber"))))
            setupForm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub OpenPreparationButton_Click(sender As Object, e As EventArgs) Handles OpenPreparationButton.Click
        Dim selectedRow = TryCast(E_Invoice_Header_V1BindingSource.Current, DataRowView)
        If selectedRow Is Nothing OrElse loadingHeaders Then
            MessageBox.Show(Me, "Load and select an invoice first.", "E-invoice", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Using preparationForm As New E_Invoice_PreparationFrm()
            preparationForm.Configure(reviewConnectionString, CType(selectedRow("InvoiceUUID"), Guid), CInt(selectedRow("RevisionNo")))
            preparationForm.ShowDialog(Me)
        End Using
        ' Reloads the headers after the dialog closes so changes made there show in the list.
        LoadInvoicesButton.PerformClick()
    End Sub

    Private Sub E_Invoice_MainFrm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Discards any detail load still in flight, so nothing is applied to the closed form.
        detailRequest += 1
        reviewConnectionString = Nothing

        Dim oldHeaderDetailsTable = TryCast(HeaderDetailsDataGridView.DataSource, DataTable)
        HeaderDetailsDataGridView.DataSource = Nothing
        If oldHeaderDetailsTable IsNot Nothing Then
            oldHeaderDetailsTable.Dispose()
        End If
    End Sub

    Private Async Sub LoadInvoicesButton_Click(sender As Object, e As EventArgs) Handles LoadInvoicesButton.Click
        If loadingHeaders Then
            Return
        End If

        If FromDatePicker.Value.Date > ToDatePicker.Value.Date Then
            MessageBox.Show(Me, "The From date must be on or before the To date.", "E-invoice review", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim fromDate = FromDatePicker.Value.Date
        ' The To date plus one day serves as an exclusive upper bound, so invoices from the whole
        ' last day are included. A To date of 31 Mar gives 1 Apr.
        Dim toDateExclusive = ToDatePicker.Value.Date.AddDays(1)
        Dim latestOnly = LatestRevisionCheckBox.Checked
        ' All control values are read before the await because the worker thread must not touch
        ' controls.
        Dim previousKey = SelectedInvoiceKey()
        Dim companyFilter = SelectedFilterValue(CompanyFilterCombo)
        Dim branchFilter = SelectedFilterValue(BranchFilterCombo)
        Dim headers = DordaFenDBDataSet.E_Invoice_Header_V1.Clone()

        loadingHeaders = True
        ' Raising the counter makes a detail load that is still running drop its result, because
        ' the header list is about to be replaced.
        detailRequest += 1
        FilterGroupBox.Enabled = False
        InvoiceSplitContainer.Enabled = False
        UseWaitCursor = True
        StatusLabel.Text = "Loading saved invoices..."

        Try
            Try
                ' The connection text is reread on every load and kept for later detail loads and
                ' dialogs.
                reviewConnectionString = Form1.DTConText.Text
                If String.IsNullOrWhiteSpace(reviewConnectionString) Then
                    Throw New InvalidOperationException("The ERP database connection is not available.")
                End If

                ' A local copy is captured by the lambda, so the worker sees the value from the
                ' moment of the call.
                Dim connectionString = reviewConnectionString
                Await Task.Run(Sub() ReadInvoiceHeaders(connectionString, fromDate, toDateExclusive, latestOnly, headers))

                ' The form may have closed during the await, and touching its controls then would
                ' fail.
                If IsDisposed OrElse Disposing Then
                    Return
                End If

                ' Subtracting the day added above shows the inclusive To date the user picked.
                loadedRangeText = fromDate.ToString("dd MMM yyyy") & " to " & toDateExclusive.AddDays(-1).ToString("dd MMM yyyy") &
                    If(latestOnly, " | Latest revisions", " | All revisions")
                ApplyLoadedHeaders(headers, companyFilter, branchFilter, previousKey)
            Catch ex As Exception
                If IsDisposed OrElse Disposing Then
                    Return
                End If

                ' On failure an empty header table is applied with blank filters and no selection
                ' key, which clears the list.
                Using emptyHeaders = DordaFenDBDataSet.E_Invoice_Header_V1.Clone()
                    ApplyLoadedHeaders(emptyHeaders, "", "", "")
                End Using
                StatusLabel.Text = "Invoices could not be loaded. Check the connection and the V1 tables, then retry."
                MessageBox.Show(Me, "Could not load the saved e-invoices." & Environment.NewLine & ex.Message, "E-invoice review", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Finally
            ' This block also runs on the early Returns above, so the flag is always reset.
            ' Controls are re-enabled only while the form still exists.
            headers.Dispose()
            loadingHeaders = False
            If Not IsDisposed AndAlso Not Disposing Then
                FilterGroupBox.Enabled = True
                InvoiceSplitContainer.Enabled = True
                UseWaitCursor = False
            End If
        End Try
    End Sub

    Private Async Sub ShowSelectedInvoice()
        Dim rowView = TryCast(E_Invoice_Header_V1BindingSource.Current, DataRowView)
        If rowView Is Nothing Then
            ClearSelectedInvoice()
            Return
        End If

        Dim row = rowView.Row
        Dim key = InvoiceKey(row)
        ' Repeated CurrentChanged events for the same revision do not trigger a reload.
        If key = displayedInvoiceKey Then
            Return
        End If

        ' The clear raises detailRequest, so the value captured below belongs to this load alone.
        ClearSelectedInvoice()
        displayedInvoiceKey = key

        Dim invoiceUuid = CType(row("InvoiceUUID"), Guid)
        Dim revision = Convert.ToInt32(row("RevisionNo"))
        Dim request = detailRequest

        SelectedInvoiceLabel.Text = Convert.ToString(row("InvoiceNumber")) & "  |  Revision " & revision.ToString() & "  |  " & Convert.ToString(row("CustomerLegalName"))
        InvoiceUuidTextBox.Text = invoiceUuid.ToString("D")
        SelectedTotalsLabel.Text = Convert.ToString(row("DocumentCurrencyCode")) &
            "    Net: " & FormatFieldValue(row("TaxExclusiveTotal")) &
            "    VAT: " & FormatFieldValue(row("VATTotal")) &
            "    Payable: " & FormatFieldValue(row("PayableAmount"))

        ' Builds a Field/Value table with one row per header column, each value formatted by
        ' column name.
        Dim headerDetails As New DataTable()
        headerDetails.Columns.Add("Field", GetType(String))
        headerDetails.Columns.Add("Value", GetType(String))
        For Each column As DataColumn In row.Table.Columns
            headerDetails.Rows.Add(column.ColumnName, FormatFieldValue(row(column), column.ColumnName))
        Next

        HeaderDetailsDataGridView.DataSource = headerDetails
        DetailStatusLabel.Text = "Loading items and VAT breakdown for this revision..."

        Dim items = DordaFenDBDataSet.E_Invoice_Items_V1.Clone()
        Dim vat = DordaFenDBDataSet.E_Invoice_VATBreakdown_V1.Clone()

        Try
            Try
                Dim connectionString = reviewConnectionString
                Await Task.Run(Sub() ReadInvoiceDetails(connectionString, invoiceUuid, revision, items, vat))

                ' The result is dropped if the form is gone, a newer clear or reload has happened,
                ' or the user has moved to another row. Any of these would show stale details.
                If IsDisposed OrElse Disposing OrElse request <> detailRequest OrElse SelectedInvoiceKey() <> key Then
                    Return
                End If

                ApplyInvoiceDetails(items, vat)
            Catch ex As Exception
                If IsDisposed OrElse Disposing OrElse request <> detailRequest OrElse SelectedInvoiceKey() <> key Then
                    Return
                End If

                ' Resetting the displayed key lets selecting the same row again retry the load.
                displayedInvoiceKey = ""
                DordaFenDBDataSet.E_Invoice_Items_V1.Clear()
                DordaFenDBDataSet.E_Invoice_VATBreakdown_V1.Clear()
                DetailStatusLabel.Text = "Details could not be loaded. Click Load invoices to retry."
                DetailStatusLabel.ForeColor = Color.Firebrick
            End Try
        Finally
            ' The clones are disposed whether the load succeeded, failed or was discarded. Their
            ' rows have already been merged into the dataset when the load succeeded.
            items.Dispose()
            vat.Dispose()
        End Try
    End Sub

End Class
End Namespace
