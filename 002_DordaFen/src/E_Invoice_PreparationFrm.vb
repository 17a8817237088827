' Drives the preparation of one saved invoice revision for NBR e-invoicing, from loading it
' through editing, local SDK validation, archiving and sandbox submission. LoadRevision reads the
' revision and its archive state off the UI thread, and BindInvoice copies the header into an
' editable Field/Value table and derives the invoice class from the transaction code and customer
' category. Edits set the dirty flag and discard any validation result, so the user must save a
' new revision before validating. A passed validation can be archived; simplified invoices are
' instead signed with a chosen CCSID device before sending. The busy flag and SetBusy keep a
' second operation from starting while one runs.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.DordaFen
Public Class E_Invoice_PreparationFrm

    ''' <summary>
    ''' Outcome of deriving the invoice class: Review leaves the choice to the user, Standard and
    ''' Simplified force one class, and Either allows both.
    ''' </summary>
    Private Enum ClassRule
        Review
        Standard
        Simplified
        Either
    End Enum

    Private store As NbrStore
    Private companyConnection As String
    Private invoiceId As System.Guid
    Private invoiceRevision As Integer
    Private invoice As NbrInvoice
    ''' <summary>
    ''' Editing buffer with one row per header column (Field, Value, Format), keyed by Field so that
    ''' Rows.Find can look up a field by name.
    ''' </summary>
    Private fields As DataTable
    Private validationResult As NbrSdkResult
    ''' <summary>
    ''' Bytes of the last generated or signed XML; cleared together with validationResult so an
    ''' export never pairs one run's XML with another run's report.
    ''' </summary>
    Private xml() As Byte
    Private documentId As System.Guid
    Private preparedDeviceId As System.Guid
    Private busy As Boolean
    ''' <summary>
    ''' True while code itself writes to grids, combos or the buffer, so the change handlers ignore
    ''' those writes and do not mark the form dirty.
    ''' </summary>
    Private binding As Boolean
    ''' <summary>
    ''' Set by any user edit or classification correction; validation, device signing and device
    ''' submission are refused while it is true, and closing asks before discarding.
    ''' </summary>
    Private dirty As Boolean
    ''' <summary>
    ''' Set by LoadRevision; when true, BindInvoice shows the saved class as it is instead of
    ''' correcting it.
    ''' </summary>
    Private revisionArchived As Boolean

    ''' <summary>
    ''' Must be called before the form is shown; Preparation_Shown does nothing while store is still
    ''' Nothing.
    ''' </summary>
    Friend Sub Configure(connection As String, uuid As System.Guid, revision As Integer)
        store = New NbrStore(connection)
        companyConnection = connection
        invoiceId = uuid
        invoiceRevision = revision
    End Sub

    Private Function HasArchivedRevision(revision As Integer) As Boolean
        Using sourceConnection As New SqlConnection(companyConnection)
            ' Existence check only: any row for this invoice and revision means the revision has
            ' an archived document.
            Using command As New SqlCommand("SELECT TOP (1) 1 FROM dbo.E_Invoice_Document_V1 WHERE InvoiceUUID=@id AND RevisionNo=@rev;", sourceConnection)
                command.Parameters.Add("@id", SqlDbType.UniqueIdentifier).Value = invoiceId
                command.Parameters.Add("@rev", SqlDbType.Int).Value = revision
                sourceConnection.Open()
                Try
                    Return command.ExecuteScalar() IsNot Nothing
                Catch ex As SqlException When ex.Number = 208
                    Return False
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A field is editable when its name starts with Supplier, Customer or ThirdParty, or when it
    ''' is one of the listed names; every other header column is shown read-only and skipped by
    ''' ApplyFields.
    ''' </summary>
    Private Shared Function Editable(name As String) As Boolean
        If name.StartsWith("Supplier", StringComparison.Ordinal) OrElse name.StartsWith("Customer", StringComparison.Ordinal) Then Return True
        Return name.StartsWith("ThirdParty", StringComparison.Ordinal) OrElse New HashSet(Of String)(StringComparer.Ordinal) From {
            "TransactionTypeCode", "SupplyDate", "PaymentDate", "PaymentMeansCode",
            "InvoicePeriodStartDate", "InvoicePeriodEndDate",
            "DocumentDiscountReason", "DocumentDiscountVATCategory", "DocumentDiscountVATRate", "DocumentDiscountVATReasonCode", "DocumentDiscountVATReason",
            "DocumentChargeReasonCode", "DocumentChargeReason", "DocumentChargeVATCategory", "DocumentChargeVATRate", "DocumentChargeVATReasonCode", "DocumentChargeVATReason",
            "OriginalInvoiceNumber", "OriginalInvoiceUUID", "OriginalInvoiceIssueDate", "AdjustmentReasonCode",
            "PrepaymentDocumentNumber", "PrepaymentInvoiceUUID", "PrepaymentIssueDate", "PrepaymentIssueTime",
            "PrepaymentDocumentTypeCode", "PrepaymentTaxableAmount", "PrepaymentVATAmount", "PrepaymentVATCategory",
            "PrepaymentVATRate", "PrepaymentIssueUtcOffsetMinutes"}.Contains(name)
    End Function

    Private Sub BindInvoice()
        binding = True
        Try
            ' Rebuilds the whole editing buffer from invoice.Header under the binding flag, so the
            ' CellValueChanged and selection events it raises are ignored.
            TitleLabel.Text = NbrInvoice.Text(invoice.Header, "InvoiceNumber") & " | Revision " & invoice.Revision.ToString()
            fields = New DataTable()
            fields.Columns.Add("Field", GetType(String))
            fields.Columns.Add("Value", GetType(String))
            fields.Columns.Add("Format", GetType(String))
            fields.PrimaryKey = {fields.Columns("Field")}
            For Each column As DataColumn In invoice.Header.Table.Columns
                Dim value As Object = invoice.Header(column)
                ' Values are rendered with the invariant culture so that ApplyFields can parse
                ' them back in the same form.
                Dim displayed As String = If(Convert.IsDBNull(value), "", Convert.ToString(value, CultureInfo.InvariantCulture))
                If TypeOf value Is Date Then
                    Dim dateValue As Date = CDate(value)
                    ' CreatedUtc keeps milliseconds and a UTC suffix; all other dates show as
                    ' yyyy-MM-dd, the only date format ApplyFields accepts.
                    displayed = dateValue.ToString(If(column.ColumnName = "CreatedUtc", "yyyy-MM-dd HH:mm:ss.fff 'UTC'", "yyyy-MM-dd"), CultureInfo.InvariantCulture)
                End If
                ' The Format column shows the CLR type name (for example Decimal or DateTime) for
                ' editable fields and "Read only" otherwise.
                fields.Rows.Add(column.ColumnName, displayed, If(Editable(column.ColumnName), column.DataType.Name, "Read only"))
            Next
            FieldsGrid.DataSource = fields
            FieldsGrid.Columns("Field").ReadOnly = True : FieldsGrid.Columns("Format").ReadOnly = True : FieldsGrid.Columns("Value").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            For Each fieldRow As DataGridViewRow In FieldsGrid.Rows
                If Not Editable(CStr(fieldRow.Cells("Field").Value)) Then
                    fieldRow.Cells("Value").ReadOnly = True
                    fieldRow.DefaultCellStyle.BackColor = Color.FromArgb(240, 243, 246)
                End If
            Next
            ItemsGrid.DataSource = invoice.Items
            ' FindStringExact returns -1 for an unknown or empty category, which clears the combo;
            ' RuleForCode then returns Review for Business/Government logic.
            CustomerCategoryCombo.SelectedIndex = CustomerCategoryCombo.FindStringExact(NbrInvoice.Text(invoice.Header, "CustomerCategory"))
            PaymentChoiceCombo.SelectedIndex = 0
            Dim paymentCode As String = NbrInvoice.Text(invoice.Header, "PaymentMeansCode")
            ' Index 0 is the no-payment entry; items are matched by their "code - " prefix, and a
            ' later match overrides an earlier one.
            For index As Integer = 1 To PaymentChoiceCombo.Items.Count - 1
                If CStr(PaymentChoiceCombo.Items(index)).StartsWith(paymentCode & " - ", StringComparison.Ordinal) Then PaymentChoiceCombo.SelectedIndex = index
            Next
            ItemsGrid.ReadOnly = False
            For Each itemColumn As DataGridViewColumn In ItemsGrid.Columns
                ' On the item lines, only the unit code and the two tax-exemption columns can be
                ' edited.
                itemColumn.ReadOnly = itemColumn.Name <> "UnitCode" AndAlso itemColumn.Name <> "TaxExemptionReasonCode" AndAlso itemColumn.Name <> "TaxExemptionReason"
            Next
            ' Later revisions keep an allowed user choice when the rule is Either; archived
            ' revisions only display the saved class. A forced class correction returns True and
            ' leaves the form dirty.
            dirty = UpdateInvoiceClass(invoice.Revision > 1, revisionArchived)
            ' Simplified invoices can only go through compliance testing, so the box is locked
            ' checked.
            ComplianceCheck.Enabled = Not invoice.Simplified : If invoice.Simplified Then ComplianceCheck.Checked = True
            ComplianceCheck.Text = If(invoice.Simplified, "Compliance test only (CCSID)", "Compliance test only (CCSID); clear this for a sandbox clearance request (PCSID).")
            SubmitInfoLabel.Text = If(invoice.Simplified, "For sandbox compliance, select the company's CCSID device, then click Prepare with device certificate. ERP signs, validates and archives this revision before you send it.", "Sandbox clearance supports ordinary standard sales without applied advances. Notes can be checked through compliance testing.")
            ' Runs after invoice is set, because InvalidateResult calls UpdateDeviceActions, which
            ' does nothing without an invoice.
            InvalidateResult()
            If dirty Then
                StatusLabel.Text = "Invoice classification updated. Save a new preparation revision before validation."
            ElseIf revisionArchived Then
                StatusLabel.Text = "Showing the saved classification for this archived revision."
            ElseIf IsAdjustmentNote() Then
                StatusLabel.Text = "Check that the note uses the original invoice's classification."
            ElseIf RuleForCode(NbrInvoice.Text(invoice.Header, "TransactionTypeCode")) = ClassRule.Review Then
                StatusLabel.Text = "Review the customer category, currency, VAT-inclusive amount and transaction code before choosing the invoice class."
            Else
                StatusLabel.Text = "Saved preparation revision loaded."
            End If
        Finally
            binding = False
        End Try
    End Sub

    ''' <summary>
    ''' Accepts exactly ten characters: "0", then "1" or "2", then eight characters each "0" or "1";
    ''' \A and \z stop a longer string from matching a prefix.
    ''' </summary>
    Private Shared Function ValidClassCode(code As String) As Boolean
        Return Regex.IsMatch(code, "\A0[12][01]{8}\z")
    End Function

    Private Function IsAdjustmentNote() As Boolean
        Dim typeCode As String = NbrInvoice.Text(invoice.Header, "InvoiceTypeCode")
        Return typeCode = "381" OrElse typeCode = "383"
    End Function

    ''' <summary>
    ''' Only invoice type codes 388 and 386 with a well-formed transaction code are classified;
    ''' every other case returns Review.
    ''' </summary>
    Private Function RuleForCode(code As String) As ClassRule
        Dim typeCode As String = NbrInvoice.Text(invoice.Header, "InvoiceTypeCode")
        If (typeCode <> "388" AndAlso typeCode <> "386") OrElse Not ValidClassCode(code) Then Return ClassRule.Review
        ' Any "1" at zero-based position 2, 4, 5, 7 or 9 forces Standard. For example "0200100000"
        ' has "1" at position 4 and is Standard whatever the customer category is.
        If Not (code(2) <> "1"c AndAlso code(4) <> "1"c AndAlso code(5) <> "1"c AndAlso code(7) <> "1"c) OrElse code(9) = "1"c Then Return ClassRule.Standard
        Select Case CustomerCategoryCombo.Text
            Case "Consumer" : Return ClassRule.Simplified
            Case "Business", "Government"
                Dim currencyCode As String = NbrInvoice.Text(invoice.Header, "DocumentCurrencyCode")
                If Not NbrCodeLists.Currencies.Contains(currencyCode) Then Return ClassRule.Review
                ' The threshold is always applied to a BHD amount: the document total when the
                ' currency is BHD, otherwise the separately stored BHD equivalent.
                Dim vatInclusiveValue As String = If(currencyCode = "BHD", "TaxInclusiveTotal", "TaxInclusiveTotalBHD")
                Dim vatInclusive As Decimal
                If Not Decimal.TryParse(NbrInvoice.Text(invoice.Header, vatInclusiveValue), NumberStyles.Number, CultureInfo.InvariantCulture, vatInclusive) OrElse vatInclusive < 0D Then Return ClassRule.Review
                ' Business or Government with an amount above 500 is Standard; 500 or less is
                ' Either. For example a USD invoice whose BHD total is 750 is Standard, and one of
                ' 300 is Either.
                Return If(vatInclusive > 500D, ClassRule.Standard, ClassRule.Either)
            Case Else
                Return ClassRule.Review
        End Select
    End Function

    ''' <summary>
    ''' Reads the transaction code from the buffer, picks the class index, sets the combo and button
    ''' labels, and, where the rule forces a class, rewrites the code's first two characters.
    ''' Returns True only when it changed the stored code.
    ''' </summary>
    Private Function UpdateInvoiceClass(preserveAllowedClass As Boolean, Optional displaySaved As Boolean = False) As Boolean
        Dim typeField As DataRow = fields.Rows.Find("TransactionTypeCode")
        Dim code As String = If(typeField Is Nothing, "", Convert.ToString(typeField("Value")).Trim())
        Dim rule As ClassRule = RuleForCode(code)
        ' Index from the code itself: "01..." gives 0 (standard), "02..." gives 1 (simplified),
        ' and a malformed code gives -1, which clears the combo.
        Dim classIndex As Integer = If(ValidClassCode(code), If(code.StartsWith("01", StringComparison.Ordinal), 0, 1), -1)
        If Not displaySaved Then
            Select Case rule
                Case ClassRule.Standard : classIndex = 0
                Case ClassRule.Simplified : classIndex = 1
                ' For Either the saved class is kept only when preserveAllowedClass is set;
                ' otherwise it defaults to simplified.
                Case ClassRule.Either : If Not preserveAllowedClass Then classIndex = 1
            End Select
        End If
        InvoiceClassCombo.SelectedIndex = classIndex : ValidateButton.Text = If(classIndex = 1, "Sign and validate SDK sample", "Generate and validate") : ExportXmlButton.Text = If(classIndex = 1, "Export sample XML", "Export draft XML")
        ' The combo is enabled when showing a saved revision, when the rule is Review, or when the
        ' rule is Either; a forced Standard or Simplified locks it.
        InvoiceClassCombo.Enabled = Not (Not displaySaved AndAlso rule <> ClassRule.Review) OrElse rule = ClassRule.Either
        If Not displaySaved AndAlso classIndex >= 0 AndAlso rule <> ClassRule.Review Then
            ' Only the two-character prefix is replaced and the eight flag characters are kept.
            ' For example rule Standard with code "0210000000" becomes "0110000000" and the method
            ' returns True.
            Dim corrected As String = If(classIndex = 0, "01", "02") & code.Substring(2)
            If code <> corrected Then
                SetFieldValue(typeField, corrected)
                Return True
            End If
        End If
        Return False
    End Function

    Private Sub SetFieldValue(field As DataRow, value As String)
        ' Restores the previous flag instead of clearing it, so a call made during BindInvoice
        ' leaves binding on until BindInvoice ends.
        Dim old As Boolean = binding : binding = True
        Try
            field("Value") = value
        Finally
            binding = old
        End Try
    End Sub

    ''' <summary>
    ''' Writes the combo choice into the matching buffer row: the invoice class replaces the
    ''' transaction code prefix, and the payment choice stores the item's first two characters, or
    ''' empty for index 0.
    ''' </summary>
    Private Sub ClassificationSelected(sender As Object, e As EventArgs) Handles InvoiceClassCombo.SelectionChangeCommitted, PaymentChoiceCombo.SelectionChangeCommitted
        If binding OrElse invoice Is Nothing Then Return
        Dim field As String = If(sender Is InvoiceClassCombo, "TransactionTypeCode", "PaymentMeansCode")
        For Each row As DataRow In fields.Rows
            If CStr(row("Field")) <> field Then Continue For
            If sender Is InvoiceClassCombo Then
                Dim current As String = Convert.ToString(row("Value"))
                ' The class cannot be applied to a malformed code, because only the prefix is
                ' replaced; the combo is reset from the stored code instead.
                If Not ValidClassCode(current) Then
                    ShowFailure(New InvalidOperationException("Correct the ten-character transaction code first; its special-case flags cannot be guessed."))
                    UpdateInvoiceClass(True) : Return
                End If
                SetFieldValue(row, (If(InvoiceClassCombo.SelectedIndex = 0, "01", "02")) & current.Substring(2))
                ' Re-applies the rule, so choosing simplified on a code that forces Standard is
                ' switched back to "01" straight away.
                UpdateInvoiceClass(True)
            Else
                row("Value") = If(PaymentChoiceCombo.SelectedIndex <= 0, "", PaymentChoiceCombo.Text.Substring(0, 2))
            End If
        Next
        dirty = True : InvalidateResult() : StatusLabel.Text = "Save the revised classification/payment as a new preparation revision."
    End Sub

    ''' <summary>
    ''' Any user edit in either grid makes the form dirty; only edits to the fields grid also resync
    ''' the class and the combo boxes.
    ''' </summary>
    Private Sub Changed(sender As Object, e As DataGridViewCellEventArgs) Handles FieldsGrid.CellValueChanged, ItemsGrid.CellValueChanged
        If binding OrElse invoice Is Nothing Then Return
        If sender Is FieldsGrid AndAlso e.RowIndex >= 0 Then
            Dim fieldName As String = Convert.ToString(FieldsGrid.Rows(e.RowIndex).Cells("Field").Value)
            Dim fieldValue As String = Convert.ToString(FieldsGrid.Rows(e.RowIndex).Cells("Value").Value)
            If fieldName = "TransactionTypeCode" Then UpdateInvoiceClass(True)
            ' A typed category updates the combo and re-derives the class without keeping the
            ' previous Either choice.
            If fieldName = "CustomerCategory" Then CustomerCategoryCombo.SelectedIndex = CustomerCategoryCombo.FindStringExact(fieldValue.Trim()) : UpdateInvoiceClass(False)
            If fieldName = "PaymentMeansCode" Then
                ' An empty code selects the no-payment entry; any other code leaves nothing
                ' selected unless an item with that prefix exists.
                PaymentChoiceCombo.SelectedIndex = If(fieldValue = "", 0, -1)
                For index As Integer = 1 To PaymentChoiceCombo.Items.Count - 1
                    If CStr(PaymentChoiceCombo.Items(index)).StartsWith(fieldValue & " - ", StringComparison.Ordinal) Then PaymentChoiceCombo.SelectedIndex = index
                Next
            End If
        End If
        dirty = True : InvalidateResult() : StatusLabel.Text = "Preparation changed. Save a new revision before validation or submission."
    End Sub

    ''' <summary>
    ''' The buffer is changed only when the category differs; the current class is kept only when
    ''' the category is unchanged.
    ''' </summary>
    Private Sub CustomerCategorySelected(sender As Object, e As EventArgs) Handles CustomerCategoryCombo.SelectionChangeCommitted
        If binding OrElse invoice Is Nothing Then Return
        Dim field As DataRow = fields.Rows.Find("CustomerCategory")
        Dim changed As Boolean = field IsNot Nothing AndAlso Convert.ToString(field("Value")) <> CustomerCategoryCombo.Text
        If changed Then SetFieldValue(field, CustomerCategoryCombo.Text)
        Dim classChanged As Boolean = UpdateInvoiceClass(Not changed AndAlso field IsNot Nothing)
        If changed OrElse classChanged Then
            dirty = True : InvalidateResult() : StatusLabel.Text = "Customer category or invoice classification changed. Save a new preparation revision."
        Else
            ' An unchanged selection keeps the validation result but drops the archived document
            ' and prepared device, so the category must be archived again before submission.
            documentId = Guid.Empty : preparedDeviceId = Guid.Empty : SubmitButton.Enabled = False
            ArchiveButton.Enabled = CanArchiveResult() : StatusLabel.Text = If(invoice.Simplified, "Customer category selected for the local simplified-invoice test.", "Customer category selected. Archive the reviewed category before submission.")
        End If
    End Sub

    Private Function CanArchiveResult() As Boolean
        Return validationResult IsNot Nothing AndAlso validationResult.Passed
    End Function

    ''' <summary>
    ''' Single reset point after any change: drops the result, XML, archived document and prepared
    ''' device, clears both text views and disables the actions that depend on them.
    ''' </summary>
    Private Sub InvalidateResult()
        validationResult = Nothing : xml = Nothing : documentId = Guid.Empty : preparedDeviceId = Guid.Empty : ReportText.Clear() : XmlText.Clear()
        ArchiveButton.Enabled = False : ExportXmlButton.Enabled = False : SubmitButton.Enabled = False : UpdateDeviceActions()
    End Sub

    Private Sub ApplyFields()
        ' Commits pending cell edits in both grids and in the bound table, so that the loop reads
        ' the values the user actually typed.
        FieldsGrid.EndEdit() : ItemsGrid.EndEdit() : BindingContext(fields).EndCurrentEdit()
        For Each row As DataRow In fields.Rows
            Dim fieldName As String = CStr(row("Field"))
            If Not Editable(fieldName) Then Continue For
            Dim value As String = Convert.ToString(row("Value"), CultureInfo.InvariantCulture).Trim()
            Dim column As DataColumn = invoice.Header.Table.Columns(fieldName)
            ' Values are trimmed; an empty value stores DBNull. Malformed Guid, date, time or
            ' number text throws, and the save handler reports it before anything is saved.
            If value = "" Then
                invoice.Header(fieldName) = DBNull.Value
            ElseIf column.DataType Is GetType(Guid) Then
                invoice.Header(fieldName) = Guid.Parse(value)
            ElseIf column.DataType Is GetType(Date) Then
                invoice.Header(fieldName) = Date.ParseExact(value, "yyyy-MM-dd", CultureInfo.InvariantCulture)
            ElseIf column.DataType Is GetType(TimeSpan) Then
                invoice.Header(fieldName) = TimeSpan.Parse(value, CultureInfo.InvariantCulture)
            Else
                ' Other types go through Convert.ChangeType with the invariant culture, so a
                ' decimal must be written as "12.5", not "12,5".
                invoice.Header(fieldName) = Convert.ChangeType(value, column.DataType, CultureInfo.InvariantCulture)
            End If
        Next
    End Sub

    Private Sub ExportXmlButton_Click(sender As Object, e As EventArgs) Handles ExportXmlButton.Click
        ' Without a generated XML and its result there is nothing to export.
        If xml Is Nothing OrElse validationResult Is Nothing Then Return
        Try
            Dim defaultName As String = NbrXml.FileName(invoice)
            Dim dialogTitle As String = "Export draft XML for testing; not a cleared customer invoice"
            If validationResult.SandboxSampleSigned Then
                ' A signed sandbox sample is exported only when it passed; draft XML can be
                ' exported whether or not it passed.
                If Not validationResult.Passed Then Return
                ' For example a default name of "INV-1.xml" becomes "INV-1.sdk-sample.xml".
                defaultName = Path.GetFileNameWithoutExtension(defaultName) & ".sdk-sample.xml"
                dialogTitle = "Export signed NBR SDK practice sample"
            End If
            Using dialog As New SaveFileDialog()
                dialog.Filter = "XML invoice (*.xml)|*.xml" : dialog.FileName = defaultName : dialog.Title = dialogTitle
                If dialog.ShowDialog(Me) = DialogResult.OK Then File.WriteAllBytes(dialog.FileName, xml)
            End Using
        Catch ex As Exception
            ShowFailure(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns Guid.Empty unless compliance testing is checked and the selected device row has
    ''' credential kind CCSID.
    ''' </summary>
    Private Function SelectedComplianceDevice() As System.Guid
        Dim row As DataRowView = TryCast(DeviceCombo.SelectedItem, DataRowView)
        If row Is Nothing OrElse Not ComplianceCheck.Checked OrElse CStr(row("CredentialKind")) <> "CCSID" Then Return Guid.Empty
        Return CType(row("DeviceID"), System.Guid)
    End Function

    Private Sub UpdateDeviceActions() Handles DeviceCombo.SelectedValueChanged, ComplianceCheck.CheckedChanged
        ' Also called directly from InvalidateResult; the guard covers calls made before the
        ' button or the invoice exist.
        If PrepareDeviceButton Is Nothing OrElse invoice Is Nothing Then Return
        PrepareDeviceButton.Visible = invoice.Simplified
        If Not invoice.Simplified Then Return
        Dim selected As System.Guid = SelectedComplianceDevice()
        PrepareDeviceButton.Enabled = Not dirty AndAlso selected <> Guid.Empty
        ' For simplified invoices, Submit needs a saved, unchanged revision and a document
        ' prepared with the device that is selected now, so changing the device disables it.
        SubmitButton.Enabled = Not dirty AndAlso documentId <> Guid.Empty AndAlso selected <> Guid.Empty AndAlso preparedDeviceId = selected
    End Sub

    Private Sub SetBusy(value As Boolean)
        ' The busy flag makes every action handler return early and blocks closing; disabling the
        ' tabs stops clicks while work runs.
        busy = value : WorkTabs.Enabled = Not value : Me.UseWaitCursor = value
    End Sub

    Private Sub ShowFailure(ex As Exception)
        StatusLabel.Text = "The operation did not complete. Review the message before continuing."
        MessageBox.Show(Me, ex.Message, "E-invoice preparation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub Preparation_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If busy Then e.Cancel = True : Return
        ' Unsaved edits need an explicit OK before the form may close.
        If dirty Then e.Cancel = MessageBox.Show(Me, "Close and discard the unsaved preparation changes?", "Invoice preparation", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK
    End Sub

    Private Async Sub Preparation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If store Is Nothing Then Return
        SetBusy(True)
        Try
            Await LoadRevision(invoiceRevision)
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Function LoadRevision(revision As Integer) As Task
        ' Both reads run off the UI thread, and the form state changes only after both have
        ' succeeded, so a failed load leaves the previous revision in place.
        Dim loadedInvoice As NbrInvoice = Await Task.Run(Function() store.ReadInvoice(invoiceId, revision))
        Dim archived As Boolean = Await Task.Run(Function() HasArchivedRevision(revision))
        invoice = loadedInvoice
        revisionArchived = archived
        BindInvoice()
    End Function

    Private Async Sub SavePreparationButton_Click(sender As Object, e As EventArgs) Handles SavePreparationButton.Click
        If busy OrElse invoice Is Nothing Then Return
        SetBusy(True)
        Try
            ApplyFields()
            ' ApplyFields runs first so that the edited values reach the header; SavePreparation
            ' returns the new revision number, which is then reloaded and bound.
            Dim revision As Integer = Await Task.Run(Function() store.SavePreparation(invoice))
            Await LoadRevision(revision)
            ' BindInvoice resets dirty; if the reloaded revision still needs a class correction,
            ' its own status message is left in place.
            If Not dirty Then StatusLabel.Text = "Saved a new preparation revision. ERP accounting totals were preserved."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Sub ValidateButton_Click(sender As Object, e As EventArgs) Handles ValidateButton.Click
        If busy OrElse invoice Is Nothing Then Return
        SetBusy(True)
        Try
            FieldsGrid.EndEdit() : ItemsGrid.EndEdit()
            ' Validation always runs on the saved revision, never on unsaved edits.
            If dirty Then Throw New InvalidOperationException("Save your changes as a new preparation revision first.")
            InvalidateResult()
            Dim configuration As NbrConfiguration = NbrConfiguration.Load()
            Dim sdk As New NbrSdk(configuration.SdkRoot, Path.Combine(NbrConfiguration.StorageFolder, "Temporary"))
            ' The XML is built and checked on a worker thread: simplified invoices are signed and
            ' checked as a sandbox sample, and others only validated.
            validationResult = Await Task.Run(Function()
                                                  Dim source As Byte() = NbrXml.Build(invoice, "")
                                                  If invoice.Simplified Then Return sdk.SignAndValidateSandboxSample(source)
                                                  Return sdk.Validate(source, "")
                                              End Function)
            xml = validationResult.Xml : XmlText.Text = Encoding.UTF8.GetString(xml) : ReportText.Text = validationResult.Report
            ' Archiving needs a pass; export is also allowed for an unsigned draft that failed, so
            ' its XML can be examined.
            ArchiveButton.Enabled = CanArchiveResult() : ExportXmlButton.Enabled = validationResult.Passed OrElse Not validationResult.SandboxSampleSigned
            If validationResult.SandboxSampleSigned Then
                StatusLabel.Text = If(validationResult.Passed, "SDK sample passed QR and signature validation. You can export or archive the signed XML.", "Sample validation failed. See the SDK report.")
            Else
                StatusLabel.Text = If(validationResult.Passed, "Local SDK validation passed. This is not NBR acceptance or permission to deliver the invoice.", "SDK validation failed. Read the validation report and correct the preparation.")
            End If
        Catch ex As Exception
            ' Any failure discards the partial result so that it cannot be archived, and shows the
            ' message in the report box.
            validationResult = Nothing : ArchiveButton.Enabled = False : ReportText.Text = ex.Message : ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Sub ArchiveButton_Click(sender As Object, e As EventArgs) Handles ArchiveButton.Click
        If busy OrElse Not CanArchiveResult() Then Return
        SetBusy(True)
        Try
            Dim category As String = CustomerCategoryCombo.Text
            ' If this check throws, nothing is archived and the error is shown.
            invoice.CheckCustomerCategory(category)
            Dim archivedDocument As System.Guid = Await Task.Run(Function() store.ArchiveValidated(invoice, validationResult, category))
            ' A signed sample is archived for history only and cannot be submitted; a standard
            ' validated document becomes the submission target.
            If validationResult.SandboxSampleSigned Then documentId = Guid.Empty : preparedDeviceId = Guid.Empty : SubmitButton.Enabled = False : StatusLabel.Text = "Practice XML archived in the company database. Open History and click Refresh history to see the SDK sample." Else documentId = archivedDocument : SubmitButton.Enabled = True : StatusLabel.Text = "Validated XML archived. Select a device on the Submission tab."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Sub PrepareDeviceButton_Click(sender As Object, e As EventArgs) Handles PrepareDeviceButton.Click
        If busy OrElse invoice Is Nothing OrElse Not invoice.Simplified Then Return
        SetBusy(True)
        Try
            ' Device signing is for simplified invoices only, on a saved revision, with a CCSID
            ' device chosen under compliance testing.
            FieldsGrid.EndEdit() : ItemsGrid.EndEdit() : If dirty Then Throw New InvalidOperationException("Save the preparation revision before signing it.")
            Dim device As System.Guid = SelectedComplianceDevice() : If device = Guid.Empty Then Throw New InvalidOperationException("Load and select the company's sandbox CCSID device first.")
            ' The category is read on the UI thread before the background work starts; the earlier
            ' result is dropped because the device-signed XML replaces it.
            Dim categorySnapshot As String = CustomerCategoryCombo.Text : InvalidateResult() : ResponseText.Clear()
            Dim sdk As New NbrSdk(NbrConfiguration.Load().SdkRoot, Path.Combine(NbrConfiguration.StorageFolder, "Temporary"))
            documentId = Await Task.Run(Function() store.PrepareSimplifiedCompliance(invoice, device, categorySnapshot, sdk))
            ' Recording the device ties the prepared document to it, and UpdateDeviceActions
            ' enables Submit only while that device stays selected.
            preparedDeviceId = device : UpdateDeviceActions() : StatusLabel.Text = "Device-signed XML validated and archived. Click Send selected invoice to start the sandbox compliance test."
        Catch ex As Exception
            ResponseText.Text = ex.Message : ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Sub RefreshDevicesButton_Click(sender As Object, e As EventArgs) Handles RefreshDevicesButton.Click
        If busy OrElse invoice Is Nothing Then Return
        SetBusy(True)
        Try
            ' Devices are listed for the invoice's own company and branch keys.
            Dim sourceCompanyKey As String = NbrInvoice.Text(invoice.Header, "SourceCompanyKey")
            Dim sourceBranchKey As String = NbrInvoice.Text(invoice.Header, "SourceBranchKey")
            Dim devices As DataTable = Await Task.Run(Function() store.Devices(sourceCompanyKey, sourceBranchKey))
            ' Adds a display column joining name, credential kind and supplier VAT number, which
            ' the combo shows in place of the raw row.
            devices.Columns.Add("Choice", GetType(String))
            For Each selectedDevice As DataRow In devices.Rows
                selectedDevice("Choice") = CStr(selectedDevice("DeviceName")) & " | " & CStr(selectedDevice("CredentialKind")) & " | " & CStr(selectedDevice("SupplierVATNumber"))
            Next
            DeviceCombo.DataSource = devices : DeviceCombo.DisplayMember = "Choice" : DeviceCombo.ValueMember = "DeviceID" : UpdateDeviceActions()
            StatusLabel.Text = "Devices loaded. Compliance uses CCSID; clearance uses PCSID."
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Sub SubmitButton_Click(sender As Object, e As EventArgs) Handles SubmitButton.Click
        Dim reply As NbrApiReply
        If busy OrElse documentId = Guid.Empty OrElse DeviceCombo.SelectedValue Is Nothing Then Return
        Dim selectedDevice As System.Guid = CType(DeviceCombo.SelectedValue, System.Guid)
        Dim compliance As Boolean = ComplianceCheck.Checked
        ' A simplified invoice can be sent only for compliance testing, with the device it was
        ' prepared with.
        If invoice.Simplified AndAlso (Not compliance OrElse preparedDeviceId <> selectedDevice) Then Return
        ' The confirmation shows invoice number, revision, target mode, company, branch and
        ' payable amount, so the user checks them before anything is sent.
        Dim submitText As String = "Send invoice " & NbrInvoice.Text(invoice.Header, "InvoiceNumber") & " (revision " & invoice.Revision.ToString() & ") to NBR SANDBOX for " & If(compliance, "compliance testing", "clearance") & "?" &
            Environment.NewLine & "Company: " & NbrInvoice.Text(invoice.Header, "SourceCompanyKey") & " | Branch: " & NbrInvoice.Text(invoice.Header, "SourceBranchKey") &
            Environment.NewLine & "Payable: " & NbrInvoice.Text(invoice.Header, "PayableAmount") & " " & NbrInvoice.Text(invoice.Header, "DocumentCurrencyCode")
        If MessageBox.Show(Me, submitText, "Confirm sandbox submission", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK Then Return
        SetBusy(True)
        Try
            reply = Await Task.Run(Function() store.SubmitAsync(documentId, selectedDevice, compliance))
            ResponseText.Text = reply.Outcome & Environment.NewLine & reply.Message & Environment.NewLine & reply.Body
            ' For simplified invoices any outcome other than Rejected uses up the prepared
            ' document, which must be prepared again before another send.
            If invoice.Simplified AndAlso reply.Outcome <> "Rejected" Then documentId = Guid.Empty : preparedDeviceId = Guid.Empty
            ' Submit stays available after any Rejected outcome, and after Compliant for a
            ' standard invoice; every other case disables it.
            SubmitButton.Enabled = (Not invoice.Simplified AndAlso reply.Outcome = "Compliant") OrElse reply.Outcome = "Rejected"
            StatusLabel.Text = "NBR result: " & reply.Outcome & ". Customer delivery is not enabled by this screen."
        Catch ex As Exception
            ' After an exception the send cannot be repeated until a new archive or preparation
            ' enables Submit again.
            SubmitButton.Enabled = False : ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub

    Private Async Sub RefreshHistoryButton_Click(sender As Object, e As EventArgs) Handles RefreshHistoryButton.Click
        If busy OrElse invoice Is Nothing Then Return
        SetBusy(True)
        Try
            Dim grid As DataGridView = HistoryGrid
            ' History covers every revision of this invoice, not only the one shown.
            Dim history As DataTable = Await Task.Run(Function() store.History(invoiceId))
            grid.DataSource = history
        Catch ex As Exception
            ShowFailure(ex)
        Finally
            SetBusy(False)
        End Try
    End Sub
End Class
End Namespace
