' Snapshots an ERP invoice voucher and its item rows, fingerprints the snapshot, and checks it
' against the NBR rules. The constructor copies the rows so that later changes to the source
' tables cannot affect the fingerprint or the validation. Validate rebuilds Problems and TaxGroups
' on every call. It checks the header, then each line item, then the document discount and charge,
' then the VAT breakdown, totals, prepayment and currency, and returns the list of problems it
' found. The Text and Number helpers return "" or 0 for missing columns and nulls, so absent
' fields are reported as problems rather than thrown.
Option Strict On

Imports System.Globalization
Imports System.Text

Namespace Global.DordaFen
    ''' <summary>
    ''' Detached copy of an ERP invoice voucher and its line items. The source
    ''' fingerprint changes whenever the voucher or any of its line items change.
    ''' </summary>
    Friend NotInheritable Class NbrInvoice
        ''' <summary>
        ''' One-row copy of the voucher header, held in its own cloned table so that it is detached
        ''' from the caller's table.
        ''' </summary>
        Friend ReadOnly Header As DataRow
        ''' <summary>
        ''' Deep copy of the item rows, taken once at construction.
        ''' </summary>
        Friend ReadOnly Items As DataTable
        ''' <summary>
        ''' Per category and rate VAT breakdown that Validate rebuilds on every call. Its contents
        ''' are only meaningful after Validate has run.
        ''' </summary>
        Friend ReadOnly TaxGroups As New List(Of NbrTaxGroup)()
        ''' <summary>
        ''' Shared by the private check helpers. Validate returns this same list instance rather
        ''' than a copy.
        ''' </summary>
        Friend ReadOnly Problems As New List(Of String)()
        ''' <summary>
        ''' Fixed at construction from the copied header and item tables, so it reflects the rows
        ''' exactly as they were when this object was created.
        ''' </summary>
        Friend ReadOnly SourceFingerprint As String

        Friend Sub New(headerRow As DataRow, itemRows As DataTable)
            Dim headerTable = headerRow.Table.Clone()
            headerTable.ImportRow(headerRow)
            Header = headerTable.Rows(0)
            Items = itemRows.Copy()
            ' The header is fingerprinted through its cloned table, which holds only that one row.
            SourceFingerprint = Fingerprint(Header.Table, Items)
        End Sub

        ''' <summary>
        ''' Encodes each table as its row count plus, for every row, name:length:value for each
        ''' column in ordinal name order, then hashes the UTF-8 text. Sorting the columns makes the
        ''' hash independent of column order. For example, a Quantity of 12.5 becomes
        ''' "Quantity:4:12.5", and a null becomes "Quantity:-1:".
        ''' </summary>
        Private Shared Function Fingerprint(ParamArray tables() As DataTable) As String
            Dim builder As New StringBuilder()
            For Each table In tables
                builder.Append(table.Rows.Count).Append("|")
                For Each row As DataRow In table.Rows
                    For Each column As DataColumn In table.Columns.Cast(Of DataColumn)().OrderBy(Function(c) c.ColumnName, StringComparer.Ordinal)
                        builder.Append(column.ColumnName).Append(":"c)
                        If row.IsNull(column) Then
                            ' A length of -1 cannot occur for a real value, so a null stays
                            ' distinct from an empty string, which encodes as "0:".
                            builder.Append("-1:")
                        Else
                            Dim value = row(column)
                            Dim valueText As String
                            If TypeOf value Is DateTime Then
                                ' The round-trip "O" format keeps the full tick precision and the
                                ' Kind, so any change to a timestamp alters the hash.
                                valueText = Convert.ToDateTime(value, CultureInfo.InvariantCulture).ToString("O", CultureInfo.InvariantCulture)
                            Else
                                valueText = Convert.ToString(value, CultureInfo.InvariantCulture)
                            End If
                            ' The length prefix keeps concatenated values unambiguous: "ab"+"c"
                            ' and "a"+"bc" produce different text.
                            builder.Append(valueText.Length).Append(":"c).Append(valueText)
                        End If
                    Next
                Next
            Next
            Return NbrSdk.Sha256(Encoding.UTF8.GetBytes(builder.ToString()))
        End Function

        ''' <summary>
        ''' Returns "" for a missing column or a null, and otherwise the invariant-culture text with
        ''' surrounding whitespace trimmed. Every presence check in Validate is built on this.
        ''' </summary>
        Friend Shared Function Text(row As DataRow, field As String) As String
            If Not row.Table.Columns.Contains(field) OrElse row.IsNull(field) Then Return ""
            Return Convert.ToString(row(field), CultureInfo.InvariantCulture).Trim()
        End Function

        ''' <summary>
        ''' Returns 0 for a missing column or a null, so an absent amount is treated as zero in the
        ''' arithmetic.
        ''' </summary>
        Friend Shared Function Number(row As DataRow, field As String) As Decimal
            If Not row.Table.Columns.Contains(field) OrElse row.IsNull(field) Then Return 0D
            Return Convert.ToDecimal(row(field), CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Rounds to three decimals with midpoints moving away from zero, so 1.2345 becomes 1.235
        ''' and -1.2345 becomes -1.235.
        ''' </summary>
        Friend Shared Function Round(value As Decimal) As Decimal
            Return Math.Round(value, 3, MidpointRounding.AwayFromZero)
        End Function

        Friend ReadOnly Property UUID As Guid
            Get
                ' Guid.Parse throws on a malformed value; Validate uses TryParse to report this
                ' case instead.
                Return Guid.Parse(Text(Header, "InvoiceUUID"))
            End Get
        End Property

        Friend ReadOnly Property Revision As Integer
            Get
                Return CInt(Header("RevisionNo"))
            End Get
        End Property

        Friend ReadOnly Property Simplified As Boolean
            Get
                ' A TransactionTypeCode beginning "02" makes the invoice simplified; every other
                ' code is treated as standard.
                Return Text(Header, "TransactionTypeCode").StartsWith("02", StringComparison.Ordinal)
            End Get
        End Property

        ''' <summary>
        ''' The position is one-based. For "0110000000", Flag(2) is True and Flag(4) is False. A
        ''' code that is not exactly ten characters long yields False for every position.
        ''' </summary>
        Friend Function Flag(position As Integer) As Boolean
            Dim type = Text(Header, "TransactionTypeCode")
            Return type.Length = 10 AndAlso type(position - 1) = "1"C
        End Function

        ''' <summary>
        ''' Throws instead of recording a problem, so the caller must handle the exception.
        ''' </summary>
        Friend Sub CheckCustomerCategory(category As String)
            If category <> "Consumer" AndAlso category <> "Business" AndAlso category <> "Government" Then
                Throw New InvalidOperationException("Select Consumer, Business or Government. A missing VAT number does not establish that the buyer is a consumer.")
            End If
            ' The threshold amount is always taken in BHD. For a BHD invoice it is the document
            ' total; for any other currency it is the stored TaxInclusiveTotalBHD.
            Dim totalBHD = If(Text(Header, "DocumentCurrencyCode") = "BHD", Number(Header, "TaxInclusiveTotal"), Number(Header, "TaxInclusiveTotalBHD"))
            ' For a simplified invoice with a Business category and a total of 500.001, this
            ' throws. A total of exactly 500 passes.
            If Simplified AndAlso category <> "Consumer" AndAlso totalBHD > 500D Then
                Throw New InvalidOperationException("Business/government sales above BHD 500 including VAT require a standard invoice.")
            End If
        End Sub

        ''' <summary>
        ''' Builds a timestamp from the three columns named prefix &amp; "Date", "Time" and
        ''' "UtcOffsetMinutes". The time part of the date column is discarded. For example, an
        ''' offset of 180 gives +03:00. Casts throw on null or mistyped values, so callers wrap this
        ''' call in Try.
        ''' </summary>
        Friend Shared Function IssueInstant(row As DataRow, prefix As String) As DateTimeOffset
            Dim date0 = DateTime.SpecifyKind(CDate(row(prefix & "Date")).Date, DateTimeKind.Unspecified)
            Dim time0 = CType(row(prefix & "Time"), TimeSpan)
            ' This guard keeps the time of day from rolling the timestamp into the next or the
            ' previous day.
            If time0 < TimeSpan.Zero OrElse time0 >= TimeSpan.FromDays(1) Then Throw New ArgumentException("Time must be within one day.")
            Return New DateTimeOffset(date0.Add(time0), TimeSpan.FromMinutes(CDbl(row(prefix & "UtcOffsetMinutes"))))
        End Function

        ''' <summary>
        ''' Returns Nothing for an empty field rather than 0, so ValidateTax can tell an omitted
        ''' rate apart from an explicit zero.
        ''' </summary>
        Friend Shared Function NullableRate(row As DataRow, field As String) As Decimal?
            If Text(row, field) = "" Then Return Nothing
            Return Number(row, field)
        End Function

        Private Sub Required(row As DataRow, field As String, Optional label As String = "")
            Dim value = Text(row, field)
            ' Placeholder values are matched case-insensitively. The label prefix identifies the
            ' line when the check is made on an item row.
            If (value = "" OrElse value.Equals("MISSING", StringComparison.OrdinalIgnoreCase)) OrElse value.Equals("DO LATER", StringComparison.OrdinalIgnoreCase) Then Problems.Add(label & field & " is required; replace any placeholder.")
        End Sub

        Private Sub CheckCode(row As DataRow, field As String, allowed As HashSet(Of String), Optional optionalField As Boolean = False, Optional label As String = "")
            Dim value = Text(row, field)
            ' An optional field may be empty, but any value it does hold must still be in the
            ' list.
            If value = "" AndAlso optionalField Then Return
            If Not allowed.Contains(value) Then Problems.Add(label & field & " is not in the supplied NBR code list: " & value)
        End Sub

        Private Sub CheckAmount(row As DataRow, field As String, label As String)
            Required(row, field, label)
            Dim value = Number(row, field)
            ' Any digit beyond the third decimal fails, because rounding changes the value; 1.2345
            ' is rejected and 1.235 is accepted.
            If value < 0D OrElse Round(value) <> value Then Problems.Add(label & field & " must be non-negative with at most three decimals.")
        End Sub

        ''' <summary>
        ''' The stored amount must equal the rounded expectation exactly. No tolerance is allowed.
        ''' </summary>
        Private Sub EqualAmount(actual As Decimal, expected As Decimal, field As String)
            If actual <> Round(expected) Then Problems.Add(field & ": stored " & actual.ToString(CultureInfo.InvariantCulture) & ", expected " & Round(expected).ToString(CultureInfo.InvariantCulture) & ". Correct the ERP amounts before issue.")
        End Sub

        Private Sub CheckParty(prefix As String, addressRequired As Boolean, vatRequired As Boolean)
            ' The prefix selects the party, so columns such as SupplierVATNumber and
            ' CustomerStreet are built from it.
            Dim vat = Text(Header, prefix & "VATNumber")
            If vatRequired Then Required(Header, prefix & "VATNumber")
            If vat <> "" AndAlso Not System.Text.RegularExpressions.Regex.IsMatch(vat, "\A2[012][0-9]{13}\z") Then Problems.Add(prefix & "VATNumber must be 15 digits beginning 20, 21 or 22.")
            If prefix = "Customer" AndAlso addressRequired Then Required(Header, "CustomerLegalName")
            ' When flag 6 is set on the customer, the street, block, building, room and city
            ' checks are skipped, but the legal name and country checks still apply.
            Dim customerVatUnknown = prefix = "Customer" AndAlso Flag(6)
            If addressRequired AndAlso Not customerVatUnknown Then
                For Each part In New String() {"Street", "Block", "Building", "Room", "City"}
                    Required(Header, prefix & part)
                Next
            End If
            ' The country code may be empty only when no address is required.
            CheckCode(Header, prefix & "CountryCode", NbrCodeLists.Countries, Not addressRequired)
        End Sub

        ''' <summary>
        ''' Shared by line items, document-level allowances and the final breakdown, so the rate and
        ''' reason rules are identical at every level.
        ''' </summary>
        Private Sub ValidateTax(category As String, rate As Decimal?, reason As String, label As String)
            If Not NbrCodeLists.TaxCategories.Contains(category) Then Problems.Add(label & "VATCategory must be S, Z, E or O.")
            If category = "S" Then
                If rate Is Nothing OrElse (rate.Value <> 5D AndAlso rate.Value <> 10D) Then Problems.Add(label & "Standard VAT rate must be 5 or 10.")
                If reason <> "" Then Problems.Add(label & "Standard VAT must not have an exemption reason.")
            ElseIf category = "O" Then
                ' NullableRate returns Nothing only for an empty field, so a stored "0" fails
                ' here.
                If rate IsNot Nothing Then Problems.Add(label & "Outside-scope VAT rate must be empty, not zero.")
                If Not NbrCodeLists.OutsideReasons.Contains(reason) Then Problems.Add(label & "Outside-scope VAT requires VATEX-BH-OS.")
            ElseIf category = "E" OrElse category = "Z" Then
                If rate Is Nothing OrElse rate.Value <> 0D Then Problems.Add(label & "Exempt/zero-rated item rate must be zero.")
                Dim reasons = If(category = "E", NbrCodeLists.ExemptReasons, NbrCodeLists.ZeroReasons)
                If Not reasons.Contains(reason) Then Problems.Add(label & "Select the applicable NBR VAT reason for category " & category & ".")
            End If
        End Sub

        Private Sub AddTax(category As String, rate As Decimal?, amount As Decimal, reason As String, explanation As String)
            ' Groups by category together with the rate. Nullable.Equals treats two empty rates as
            ' equal.
            Dim group = TaxGroups.FirstOrDefault(Function(g) g.Category = category AndAlso Nullable.Equals(g.Rate, rate))
            If group Is Nothing Then
                group = New NbrTaxGroup() With {.Category = category, .Rate = rate, .ReasonCode = reason, .Reason = explanation}
                TaxGroups.Add(group)
            ElseIf group.ReasonCode <> reason Then
                Problems.Add("VAT category " & category & " contains different exemption reasons. Resolve the category-level reason before issue.")
            End If
            ' Amounts accumulate unrounded. Validate rounds each group's total once, after every
            ' line and the document allowances have been added.
            group.Taxable += amount
        End Sub

        Friend Function Validate() As List(Of String)
            ' Clearing first makes repeated calls idempotent; without it, problems and VAT groups
            ' would double up.
            Problems.Clear() : TaxGroups.Clear()
            Dim invoiceGuid As Guid
            If Not Guid.TryParse(Text(Header, "InvoiceUUID"), invoiceGuid) OrElse invoiceGuid = Guid.Empty Then Problems.Add("InvoiceUUID must be a non-empty UUID from the ERP voucher.")
            For Each field In New String() {"SourceCompanyKey", "SourceBranchKey", "ERP_Branch", "ERP_VoucherType", "ERP_Voucher", "InvoiceNumber", "SupplierLegalName", "SupplierIdentifier"}
                Required(Header, field)
            Next

            Dim type = Text(Header, "TransactionTypeCode")
            ' The code is exactly ten characters: a 0, then 1 or 2, then eight 0/1 flags. This is
            ' the only format Flag reads.
            If Not System.Text.RegularExpressions.Regex.IsMatch(type, "\A0[12][01]{8}\z") Then Problems.Add("TransactionTypeCode must contain 01 or 02 followed by eight 0/1 flags.")
            If Simplified AndAlso (Flag(3) OrElse Flag(6) OrElse Flag(8) OrElse Flag(10)) Then Problems.Add("Self-billing, export and reverse-charge documents require a standard invoice.")
            If Flag(3) AndAlso (Flag(4) OrElse Flag(6) OrElse Flag(7) OrElse Flag(8)) Then Problems.Add("This combination of self-billing flags is not permitted.")
            If Flag(7) AndAlso (Flag(6) OrElse Flag(8) OrElse Flag(9) OrElse Text(Header, "InvoiceTypeCode") = "386") Then Problems.Add("This combination of deemed-supply flags is not permitted.")
            If (Flag(5) AndAlso Flag(9)) OrElse (Flag(6) AndAlso Flag(8)) OrElse (Flag(10) AndAlso (Flag(3) OrElse Flag(6) OrElse Flag(7) OrElse Flag(8))) Then Problems.Add("The transaction flags conflict with the NBR rules.")

            CheckCode(Header, "InvoiceTypeCode", NbrCodeLists.DocumentTypes)
            CheckCode(Header, "DocumentCurrencyCode", NbrCodeLists.Currencies)
            CheckCode(Header, "SupplierIdentifierScheme", NbrCodeLists.SupplierSchemes)
            CheckCode(Header, "PaymentMeansCode", NbrCodeLists.PaymentCodes, True)
            For Each version In New String() {"CustomizationID", "ProfileID"}
                If Text(Header, version) <> "version1.0.0" Then Problems.Add(version & " must be version1.0.0.")
            Next
            If Text(Header, "TaxScheme") <> "VAT" Then Problems.Add("TaxScheme must be VAT.")

            ' A supplier VAT number is required unless flag 8 is set. A supplier address is always
            ' required.
            CheckParty("Supplier", True, Not Flag(8))
            ' A customer address is required on a standard invoice, or on a simplified one that
            ' has flag 5 set.
            CheckParty("Customer", Not Simplified OrElse Flag(5), False)
            ' On a standard invoice without flag 6 and without a customer VAT number, the customer
            ' identifier and a listed scheme become mandatory.
            If Not Simplified AndAlso Not Flag(6) AndAlso Text(Header, "CustomerVATNumber") = "" Then
                Required(Header, "CustomerIdentifier")
                CheckCode(Header, "CustomerIdentifierScheme", NbrCodeLists.BuyerSchemes)
            Else
                CheckCode(Header, "CustomerIdentifierScheme", NbrCodeLists.BuyerSchemes, True)
            End If
            If Flag(4) Then
                Required(Header, "ThirdPartyName")
                If Text(Header, "ThirdPartyVATNumber") = "" AndAlso Text(Header, "ThirdPartyTIN") = "" Then Problems.Add("Third-party invoices require the registered third party's VAT number or TIN.")
                If Text(Header, "ThirdPartyTIN") <> "" AndAlso (Not System.Text.RegularExpressions.Regex.IsMatch(Text(Header, "ThirdPartyTIN"), "\A2[02][0-9]{8}\z") OrElse Text(Header, "ThirdPartyIdentifierScheme") <> "TIN") Then Problems.Add("ThirdPartyTIN requires ten digits beginning 20/22 and scheme TIN.")
                CheckParty("ThirdParty", True, False)
            End If

            Dim issue As DateTimeOffset
            Try
                issue = IssueInstant(Header, "Issue")
                ' One minute of slack allows for minor clock differences between the ERP and this
                ' machine.
                If issue > DateTimeOffset.UtcNow.AddMinutes(1) Then Problems.Add("Issue date/time cannot be in the future.")
            Catch ex As Exception
                Problems.Add("IssueDate, IssueTime and IssueUtcOffsetMinutes must specify a valid timestamp: " & ex.Message)
            End Try
            If Text(Header, "InvoiceTypeCode") = "386" Then Required(Header, "PaymentDate")
            ' In this single-line If, both Required calls belong to the Then part.
            If Flag(5) OrElse Flag(9) Then Required(Header, "InvoicePeriodStartDate") : Required(Header, "InvoicePeriodEndDate")
            ' The period dates are converted only after both Text checks show them present, so
            ' CDate never sees a null.
            If Text(Header, "InvoicePeriodStartDate") <> "" AndAlso Text(Header, "InvoicePeriodEndDate") <> "" Then
                Dim s = CDate(Header("InvoicePeriodStartDate")), e = CDate(Header("InvoicePeriodEndDate"))
                If s > e Then Problems.Add("Invoice period ends before it starts.")
                If Flag(5) AndAlso (s.Year <> e.Year OrElse s.Month <> e.Month) Then Problems.Add("A summary invoice must cover a single calendar month.")
            End If

            Dim invoiceType = Text(Header, "InvoiceTypeCode")
            ' Document types 381 and 383 are the credit and debit notes that carry the
            ' original-invoice reference fields.
            Dim note = invoiceType = "381" OrElse invoiceType = "383"
            For Each field In New String() {"OriginalInvoiceNumber", "OriginalInvoiceUUID", "OriginalInvoiceIssueDate", "AdjustmentReasonCode"}
                ' These fields are mandatory on a note and must be empty on any other document
                ' type.
                If note Then Required(Header, field) Else If Text(Header, field) <> "" Then Problems.Add(field & " is only permitted on a credit/debit note.")
            Next
            If note Then CheckCode(Header, "AdjustmentReasonCode", NbrCodeLists.NoteReasons)

            If Items.Rows.Count = 0 Then Problems.Add("At least one saved invoice item is required.")
            Dim lineIds As New HashSet(Of String)(StringComparer.Ordinal)
            Dim lineNet = 0D
            For Each item As DataRow In Items.Rows
                Dim label = "Line " & Text(item, "LineID") & ": "
                ' Guards against item rows that were loaded for a different voucher or revision.
                If Text(item, "InvoiceUUID") <> Text(Header, "InvoiceUUID") OrElse Number(item, "RevisionNo") <> Number(Header, "RevisionNo") Then Problems.Add(label & "The item belongs to a different invoice/revision.")
                ' HashSet.Add runs first and returns False on a duplicate. An empty LineID is
                ' added once and then fails the length test.
                If Not lineIds.Add(Text(item, "LineID")) OrElse Text(item, "LineID").Length < 1 OrElse Text(item, "LineID").Length > 6 Then Problems.Add(label & "LineID must be unique and 1-6 characters.")
                Required(item, "ItemName", label)
                CheckCode(item, "UnitCode", NbrCodeLists.Units, False, label)
                For Each amount In New String() {"Quantity", "UnitPrice", "DiscountAmount", "ChargeAmount", "NetAmount", "VATAmount", "GrossAmount"}
                    CheckAmount(item, amount, label)
                Next
                ' The expectation is computed from the stored inputs. For example, 3 × 1.255 − 0.5
                ' + 0 = 3.265.
                Dim expectedNet = Round(Number(item, "Quantity") * Number(item, "UnitPrice") - Number(item, "DiscountAmount") + Number(item, "ChargeAmount"))
                EqualAmount(Number(item, "NetAmount"), expectedNet, label & "NetAmount = quantity x unit price - discount + charge")
                ValidateTax(Text(item, "VATCategory"), NullableRate(item, "VATRate"), Text(item, "TaxExemptionReasonCode"), label)
                ' VAT is zero whenever flag 10 is set. Otherwise, continuing the example at 10%,
                ' 3.265 × 10 / 100 = 0.3265, which rounds to 0.327.
                Dim lineVat = If(Flag(10), 0D, Round(expectedNet * Number(item, "VATRate") / 100D))
                EqualAmount(Number(item, "VATAmount"), lineVat, label & "VATAmount")
                ' Gross is checked against the stored VATAmount, so a VAT mismatch is reported
                ' once, not twice.
                EqualAmount(Number(item, "GrossAmount"), expectedNet + Number(item, "VATAmount"), label & "GrossAmount")
                If Number(item, "ChargeAmount") > 0D Then CheckCode(item, "ChargeReasonCode", NbrCodeLists.ChargeCodes, False, label)
                ' The computed net, not the stored one, feeds the breakdown, so a wrong stored
                ' NetAmount cannot change the VAT groups.
                AddTax(Text(item, "VATCategory"), NullableRate(item, "VATRate"), expectedNet, Text(item, "TaxExemptionReasonCode"), Text(item, "TaxExemptionReason"))
                ' The stored net is summed here because LineNetTotal must match the values
                ' actually stored on the lines.
                lineNet += Number(item, "NetAmount")
            Next

            ' A nonzero document-level discount or charge needs its own VAT category and is folded
            ' into the breakdown.
            For Each prefix In New String() {"DocumentDiscount", "DocumentCharge"}
                CheckAmount(Header, prefix & "Amount", "")
                If Number(Header, prefix & "Amount") <> 0D Then
                    ValidateTax(Text(Header, prefix & "VATCategory"), NullableRate(Header, prefix & "VATRate"), Text(Header, prefix & "VATReasonCode"), prefix & ": ")
                    If prefix = "DocumentCharge" Then CheckCode(Header, prefix & "ReasonCode", NbrCodeLists.ChargeCodes)
                    ' A discount is negated, so it lowers the taxable amount of its group.
                    AddTax(Text(Header, prefix & "VATCategory"), NullableRate(Header, prefix & "VATRate"), Number(Header, prefix & "Amount") * If(prefix = "DocumentDiscount", -1D, 1D), Text(Header, prefix & "VATReasonCode"), Text(Header, prefix & "VATReason"))
                End If
            Next
            For Each group In TaxGroups
                group.Taxable = Round(group.Taxable)
                ' VAT is computed once per group from the rounded taxable amount. Two 5% lines of
                ' 0.01 each give 0.001 of VAT per line, but the group of 0.02 gives 0.001 in
                ' total, so VATTotal must be 0.001.
                group.Tax = If(Flag(10), 0D, Round(group.Taxable * group.Rate.GetValueOrDefault() / 100D))
                ' A negative amount can arise when a document discount is larger than the lines in
                ' its group.
                If group.Taxable < 0D Then Problems.Add("VAT category " & group.Category & " has a negative taxable amount.")
                ValidateTax(group.Category, group.Rate, group.ReasonCode, "VAT breakdown: ")
            Next
            ' Each total is checked against stored header values rather than recomputed ones, so
            ' one wrong amount is reported once, at its own step.
            EqualAmount(Number(Header, "LineNetTotal"), lineNet, "LineNetTotal (sum of line net amounts)")
            EqualAmount(Number(Header, "TaxExclusiveTotal"), lineNet - Number(Header, "DocumentDiscountAmount") + Number(Header, "DocumentChargeAmount"), "TaxExclusiveTotal")
            EqualAmount(Number(Header, "VATTotal"), TaxGroups.Sum(Function(g) g.Tax), "VATTotal (sum of rounded VAT categories)")
            EqualAmount(Number(Header, "TaxInclusiveTotal"), Number(Header, "TaxExclusiveTotal") + Number(Header, "VATTotal"), "TaxInclusiveTotal")
            EqualAmount(Number(Header, "PayableAmount"), Number(Header, "TaxInclusiveTotal") - Number(Header, "PrepaidAmount") + Number(Header, "PayableRoundingAmount"), "PayableAmount")
            ' These totals must also be present, non-negative and within three decimals.
            For Each amount In New String() {"LineNetTotal", "TaxExclusiveTotal", "VATTotal", "TaxInclusiveTotal", "PrepaidAmount", "PayableAmount"}
                CheckAmount(Header, amount, "")
            Next
            ' Only the precision is checked here, because the rounding adjustment may be negative.
            If Round(Number(Header, "PayableRoundingAmount")) <> Number(Header, "PayableRoundingAmount") Then Problems.Add("PayableRoundingAmount permits at most three decimals.")
            If Number(Header, "PrepaidAmount") > Number(Header, "TaxInclusiveTotal") Then Problems.Add("PrepaidAmount cannot exceed TaxInclusiveTotal.")
            If Number(Header, "PrepaidAmount") > 0D Then
                For Each field In New String() {"PrepaymentDocumentNumber", "PrepaymentInvoiceUUID", "PrepaymentIssueDate", "PrepaymentIssueTime", "PrepaymentIssueUtcOffsetMinutes", "PrepaymentTaxableAmount", "PrepaymentVATAmount", "PrepaymentVATCategory"}
                    Required(Header, field)
                Next
                If Text(Header, "PrepaymentDocumentTypeCode") <> "386" Then Problems.Add("PrepaymentDocumentTypeCode must be 386.")
                ' The prepaid amount must equal the referenced document's taxable amount plus its
                ' VAT.
                EqualAmount(Number(Header, "PrepaidAmount"), Number(Header, "PrepaymentTaxableAmount") + Number(Header, "PrepaymentVATAmount"), "PrepaidAmount (referenced advance)")
                Try
                    ' The comparison uses the instant computed above for this invoice.
                    If IssueInstant(Header, "PrepaymentIssue") > issue Then Problems.Add("The referenced prepayment cannot be issued after this invoice.")
                Catch ex As Exception
                    Problems.Add("Prepayment timestamp is incomplete or invalid.")
                End Try
            ElseIf Text(Header, "PrepaymentDocumentNumber") <> "" Then
                Problems.Add("A prepayment reference is present but PrepaidAmount is zero. Review the advance allocation.")
            End If
            If Text(Header, "DocumentCurrencyCode") <> "BHD" Then
                If Text(Header, "TaxCurrencyCode") <> "BHD" Then Problems.Add("Foreign-currency invoices require TaxCurrencyCode BHD.")
                If Number(Header, "CurrencyExchangeRate") <= 0D Then Problems.Add("CurrencyExchangeRate must be positive.")
                ' For example, a VATTotal of 10.000 at a rate of 0.377 requires a VATTotalBHD of
                ' 3.770.
                EqualAmount(Number(Header, "VATTotalBHD"), Round(Number(Header, "VATTotal") * Number(Header, "CurrencyExchangeRate")), "VATTotalBHD")
                EqualAmount(Number(Header, "TaxInclusiveTotalBHD"), Round(Number(Header, "TaxInclusiveTotal") * Number(Header, "CurrencyExchangeRate")), "TaxInclusiveTotalBHD")
            ElseIf Text(Header, "TaxCurrencyCode") <> "" AndAlso Text(Header, "TaxCurrencyCode") <> "BHD" Then
                Problems.Add("A BHD invoice cannot specify a different VAT accounting currency.")
            End If
            ' An empty list means the invoice passed every check.
            Return Problems
        End Function
    End Class
End Namespace
