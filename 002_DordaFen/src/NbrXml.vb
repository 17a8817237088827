' Builds a UBL 2 Invoice XML document from the header row, item rows and tax groups of an
' NbrInvoice, and serializes it to bytes. Build validates the invoice first, then appends elements
' in output order, using the small element helpers and the Party, Address, Allowance and
' TaxCategory builders. For non-simplified invoices it prepends a signature extension block that
' carries a caller-supplied digest, which InvoiceDigest can later locate again. ReadSafe loads
' such a document back with DTDs prohibited, and FileName derives the output file name from the
' same header.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Xml

Namespace Global.DordaFen
''' <summary>
''' Shared-only helper class; it keeps no state between calls, so every method works purely from its
''' arguments.
''' </summary>
Friend NotInheritable Class NbrXml

    ''' <summary>
    ''' The three UBL namespaces; Build declares the cbc and cac prefixes for Basic and Aggregate on
    ''' the root element, and ReadSafe checks the root name against InvoiceNs.
    ''' </summary>
    Friend Shared ReadOnly InvoiceNs As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2"
    Friend Shared ReadOnly Basic As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"
    Friend Shared ReadOnly Aggregate As XNamespace = "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"

    ''' <summary>
    ''' Creates an element in the basic-components namespace with a single value.
    ''' </summary>
    Private Shared Function B(name As String, value As Object) As XElement
        Return New XElement(Basic + name, value)
    End Function

    ''' <summary>
    ''' Creates an element in the aggregate-components namespace; Nothing entries in content are
    ''' ignored by LINQ to XML, so callers pass If(..., Nothing) to leave out optional children.
    ''' </summary>
    Private Shared Function A(name As String, ParamArray content As Object()) As XElement
        Return New XElement(Aggregate + name, content)
    End Function

    ''' <summary>
    ''' Returns Nothing for an empty value so the element is left out of its parent; in VB a Nothing
    ''' string also compares equal to "", so null values are skipped too.
    ''' </summary>
    Private Shared Function OptionalText(name As String, value As String) As XElement

        Return If(value = "", Nothing, B(name, value))
    End Function

    ''' <summary>
    ''' Writes a currency amount with exactly three decimals in invariant culture, e.g. 12.5 becomes
    ''' "12.500" with currencyID set to the given code.
    ''' </summary>
    Private Shared Function Amount(name As String, value As Decimal, currency As String) As XElement
        Return New XElement(Basic + name, New XAttribute("currencyID", currency), value.ToString("0.000", CultureInfo.InvariantCulture))
    End Function

    ''' <summary>
    ''' Formats a date column as yyyy-MM-dd; CDate needs a convertible value, so most callers first
    ''' check that the column's text is not empty.
    ''' </summary>
    Private Shared Function Day(row As DataRow, field As String) As String
        Return CDate(row(field)).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Builds a tax category element named by the caller (TaxCategory or ClassifiedTaxCategory)
    ''' with the scheme fixed to VAT.
    ''' </summary>
    Private Shared Function TaxCategory(name As String, category As String, rate As Decimal?, reason As String, explanation As String, Optional omitRate As Boolean = False) As XElement

        ' Percent is written only when a rate is present, the category is not "O" and omitRate is
        ' False; for example, a rate of 10 becomes "10.00". Empty reason code and reason text are
        ' dropped.
        Return A(name, B("ID", category), If(rate.HasValue AndAlso category <> "O" AndAlso Not omitRate, B("Percent", rate.GetValueOrDefault.ToString("0.00", CultureInfo.InvariantCulture)), Nothing), OptionalText("TaxExemptionReasonCode", reason), OptionalText("TaxExemptionReason", explanation), A("TaxScheme", B("ID", "VAT")))
    End Function

    ''' <summary>
    ''' Returns Nothing when no country code is present, which removes the whole PostalAddress from
    ''' the party.
    ''' </summary>
    Private Shared Function Address(row As DataRow, prefix As String, exportBuyer As Boolean, Optional thirdParty As Boolean = False) As XElement
        If NbrInvoice.Text(row, prefix & "CountryCode") = "" Then Return Nothing
        Dim country = A("Country", B("IdentificationCode", NbrInvoice.Text(row, prefix & "CountryCode")))
        ' When exportBuyer is set, only the country is emitted and the street and city columns are
        ' ignored.
        If exportBuyer Then Return A("PostalAddress", country)
        ' The thirdParty switch changes the mapping: the Block column becomes BlockName instead of
        ' AdditionalStreetName, and the Building column becomes BuildingName instead of an
        ' AddressLine.
        Return A("PostalAddress",
            OptionalText("Room", NbrInvoice.Text(row, prefix & "Room")),
            OptionalText("StreetName", NbrInvoice.Text(row, prefix & "Street")),
            OptionalText(If(thirdParty, "BlockName", "AdditionalStreetName"), NbrInvoice.Text(row, prefix & "Block")),
            If(thirdParty, OptionalText("BuildingName", NbrInvoice.Text(row, prefix & "Building")), Nothing),
            OptionalText("CityName", NbrInvoice.Text(row, prefix & "City")),
            If(Not thirdParty AndAlso NbrInvoice.Text(row, prefix & "Building") <> "", A("AddressLine", B("Line", NbrInvoice.Text(row, prefix & "Building"))), Nothing),
            country)
    End Function

    ''' <summary>
    ''' Builds the supplier or customer party from header columns named with the given prefix, e.g.
    ''' "Customer" reads CustomerIdentifier, CustomerVATNumber and CustomerLegalName.
    ''' </summary>
    Private Shared Function Party(invoice As NbrInvoice, prefix As String) As XElement
        Dim row As DataRow = invoice.Header
        Dim id As String = NbrInvoice.Text(row, prefix & "Identifier")
        Dim vat As String = NbrInvoice.Text(row, prefix & "VATNumber")
        Dim partyElement = A("Party",
            If(id <> "", A("PartyIdentification", New XElement(Basic + "ID", New XAttribute("schemeID", NbrInvoice.Text(row, prefix & "IdentifierScheme")), id)), Nothing),
            Address(row, prefix, prefix = "Customer" AndAlso invoice.Flag(6), False),
            If(vat <> "", A("PartyTaxScheme", B("CompanyID", vat), A("TaxScheme", B("ID", "VAT"))), Nothing),
            If(NbrInvoice.Text(row, prefix & "LegalName") <> "", A("PartyLegalEntity", B("RegistrationName", NbrInvoice.Text(row, prefix & "LegalName"))), Nothing))

        ' With Flag(4) set, the supplier party also gets an AgentParty built from the ThirdParty
        ' columns. The TIN and VAT parts are optional, but the name is always written.
        If prefix = "Supplier" AndAlso invoice.Flag(4) Then
            Dim thirdTIN As String = NbrInvoice.Text(row, "ThirdPartyTIN")
            Dim thirdVAT As String = NbrInvoice.Text(row, "ThirdPartyVATNumber")
            partyElement.Add(A("AgentParty",
                If(thirdTIN <> "", A("PartyIdentification", New XElement(Basic + "ID", New XAttribute("schemeID", "TIN"), thirdTIN)), Nothing),
                A("PartyName", B("Name", NbrInvoice.Text(row, "ThirdPartyName"))),
                Address(row, "ThirdParty", False, True),
                If(thirdVAT <> "", A("PartyTaxScheme", B("CompanyID", thirdVAT), A("TaxScheme", B("ID", "VAT"))), Nothing)))
        End If

        ' The prefix picks the wrapper, so any prefix other than "Supplier" produces an
        ' AccountingCustomerParty.
        Return A(If(prefix = "Supplier", "AccountingSupplierParty", "AccountingCustomerParty"), partyElement)
    End Function

    ''' <summary>
    ''' Builds one allowance (isCharge False) or charge from the columns under prefix, for either
    ''' the header or an item row.
    ''' </summary>
    Private Shared Function Allowance(row As DataRow, prefix As String, isCharge As Boolean, currency As String, documentLevel As Boolean) As XElement
        ' A zero amount means no allowance or charge, so nothing is emitted.
        If NbrInvoice.Number(row, prefix & "Amount") = 0D Then Return Nothing

        Return A("AllowanceCharge",
            B("ChargeIndicator", If(isCharge, "true", "false")),
            If(isCharge, OptionalText("AllowanceChargeReasonCode", NbrInvoice.Text(row, prefix & "ReasonCode")), Nothing),
            OptionalText("AllowanceChargeReason", NbrInvoice.Text(row, prefix & "Reason")),
            Amount("Amount", NbrInvoice.Number(row, prefix & "Amount"), currency),
            If(documentLevel, TaxCategory("TaxCategory", NbrInvoice.Text(row, prefix & "VATCategory"), NbrInvoice.NullableRate(row, prefix & "VATRate"), NbrInvoice.Text(row, prefix & "VATReasonCode"), NbrInvoice.Text(row, prefix & "VATReason")), Nothing))
    End Function

    ''' <summary>
    ''' Returns UTF-8 bytes of the invoice XML. Elements appear in the order they are added, so a
    ''' new element has to be placed at its matching position among the Add calls. standardDigest is
    ''' copied into the signature block unchanged.
    ''' </summary>
    Friend Shared Function Build(invoice As NbrInvoice, Optional standardDigest As String = "") As Byte()
        ' All validation messages are joined by newlines into a single exception, and no XML is
        ' built.
        Dim errors = invoice.Validate()
        If errors.Count <> 0 Then Throw New InvalidOperationException(String.Join(Environment.NewLine, errors))

        Dim h As DataRow = invoice.Header
        Dim currency As String = NbrInvoice.Text(h, "DocumentCurrencyCode")
        Dim typeCode As String = NbrInvoice.Text(h, "InvoiceTypeCode")
        ' Issue date and time both come from the UTC form of the issue instant, so the date can
        ' differ from the local date; for example, 01:30 at +03:00 becomes 22:30:00Z on the
        ' previous day.
        Dim root = New XElement(InvoiceNs + "Invoice",
            New XAttribute(XNamespace.Xmlns + "cbc", Basic),
            New XAttribute(XNamespace.Xmlns + "cac", Aggregate),
            B("CustomizationID", NbrInvoice.Text(h, "CustomizationID")),
            B("ProfileID", NbrInvoice.Text(h, "ProfileID")),
            B("ID", NbrInvoice.Text(h, "InvoiceNumber")),
            B("UUID", invoice.UUID.ToString("D")),
            B("IssueDate", NbrInvoice.IssueInstant(h, "Issue").UtcDateTime.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)),
            B("IssueTime", NbrInvoice.IssueInstant(h, "Issue").UtcDateTime.ToString("HH:mm:ss'Z'", CultureInfo.InvariantCulture)),
            New XElement(Basic + "InvoiceTypeCode", New XAttribute("name", NbrInvoice.Text(h, "TransactionTypeCode")), typeCode),
            B("DocumentCurrencyCode", currency),
            If(currency = "BHD", Nothing, OptionalText("TaxCurrencyCode", NbrInvoice.Text(h, "TaxCurrencyCode"))))

        ' InvoicePeriod is added when either bound is present, and each bound is written only if
        ' its own column is non-empty.
        If NbrInvoice.Text(h, "InvoicePeriodStartDate") <> "" OrElse NbrInvoice.Text(h, "InvoicePeriodEndDate") <> "" Then
            root.Add(A("InvoicePeriod",
                If(NbrInvoice.Text(h, "InvoicePeriodStartDate") <> "", B("StartDate", Day(h, "InvoicePeriodStartDate")), Nothing),
                If(NbrInvoice.Text(h, "InvoicePeriodEndDate") <> "", B("EndDate", Day(h, "InvoicePeriodEndDate")), Nothing)))
        End If
        ' Only type codes 381 and 383 get a BillingReference, and they require all four
        ' original-invoice columns, including a convertible original issue date.
        If typeCode = "381" OrElse typeCode = "383" Then
            root.Add(A("BillingReference", A("InvoiceDocumentReference",
            B("ID", NbrInvoice.Text(h, "OriginalInvoiceNumber")),
            B("UUID", NbrInvoice.Text(h, "OriginalInvoiceUUID")),
            B("IssueDate", Day(h, "OriginalInvoiceIssueDate")),
            B("DocumentStatusCode", NbrInvoice.Text(h, "AdjustmentReasonCode")))))
        End If
        ' Supplier is added before customer, and both come before delivery, payment, allowances
        ' and totals.
        root.Add(Party(invoice, "Supplier"), Party(invoice, "Customer"))
        If NbrInvoice.Text(h, "SupplyDate") <> "" Then root.Add(A("Delivery", B("ActualDeliveryDate", Day(h, "SupplyDate"))))
        If NbrInvoice.Text(h, "PaymentMeansCode") <> "" Then root.Add(A("PaymentMeans", B("PaymentMeansCode", NbrInvoice.Text(h, "PaymentMeansCode"))))
        If NbrInvoice.Text(h, "PaymentDate") <> "" Then root.Add(A("PrepaidPayment", B("ReceivedDate", Day(h, "PaymentDate"))))
        ' Document-level allowance and charge include their own tax category; a zero amount adds
        ' nothing.
        root.Add(Allowance(h, "DocumentDiscount", False, currency, True), Allowance(h, "DocumentCharge", True, currency, True))
        ' For any currency other than BHD, the exchange rate is written with up to 13 decimals and
        ' trailing zeros dropped, e.g. 0.3760 becomes "0.376".
        If currency <> "BHD" Then
            root.Add(A("TaxExchangeRate",
                B("SourceCurrencyCode", currency),
                B("TargetCurrencyCode", "BHD"),
                B("CalculationRate", NbrInvoice.Number(h, "CurrencyExchangeRate").ToString("0.#############", CultureInfo.InvariantCulture))))
        End If
        Dim taxTotal = A("TaxTotal", Amount("TaxAmount", NbrInvoice.Number(h, "VATTotal"), currency))
        ' Subtotals are sorted by category and then rate. When the invoice has a single group and
        ' its category is "E", the Percent is omitted from that group's category.
        For Each group As NbrTaxGroup In invoice.TaxGroups.OrderBy(Function(g) g.Category).ThenBy(Function(g) g.Rate)
            taxTotal.Add(A("TaxSubtotal",
                Amount("TaxableAmount", group.Taxable, currency),
                Amount("TaxAmount", group.Tax, currency),
                TaxCategory("TaxCategory", group.Category, group.Rate, group.ReasonCode, group.Reason, invoice.TaxGroups.Count = 1 AndAlso group.Category = "E")))
        Next
        root.Add(taxTotal)
        ' A non-BHD invoice gets a second TaxTotal holding the VAT total converted to BHD,
        ' alongside the one in document currency.
        If currency <> "BHD" Then
            root.Add(A("TaxTotal", Amount("TaxAmount", NbrInvoice.Number(h, "VATTotalBHD"), "BHD")))
        End If
        ' Prepaid and rounding amounts appear only when non-zero; the BHD alternative payable
        ' amount appears only for foreign-currency invoices.
        root.Add(A("LegalMonetaryTotal",
            Amount("LineExtensionAmount", NbrInvoice.Number(h, "LineNetTotal"), currency),
            Amount("TaxExclusiveAmount", NbrInvoice.Number(h, "TaxExclusiveTotal"), currency),
            Amount("TaxInclusiveAmount", NbrInvoice.Number(h, "TaxInclusiveTotal"), currency),
            Amount("AllowanceTotalAmount", NbrInvoice.Number(h, "DocumentDiscountAmount"), currency),
            Amount("ChargeTotalAmount", NbrInvoice.Number(h, "DocumentChargeAmount"), currency),
            If(NbrInvoice.Number(h, "PrepaidAmount") <> 0D, Amount("PrepaidAmount", NbrInvoice.Number(h, "PrepaidAmount"), currency), Nothing),
            If(NbrInvoice.Number(h, "PayableRoundingAmount") <> 0D, Amount("PayableRoundingAmount", NbrInvoice.Number(h, "PayableRoundingAmount"), currency), Nothing),
            Amount("PayableAmount", NbrInvoice.Number(h, "PayableAmount"), currency),
            If(currency = "BHD", Nothing, Amount("PayableAlternativeAmount", NbrInvoice.Number(h, "TaxInclusiveTotalBHD"), "BHD"))))

        ' An empty filter returns all item rows, sorted by LineNumber. Quantity is written with up
        ' to three decimals, e.g. 2.5 becomes "2.5" and 3 becomes "3".
        For Each row As DataRow In invoice.Items.Select("", "LineNumber ASC")
            root.Add(A("InvoiceLine",
                B("ID", NbrInvoice.Text(row, "LineID")),
                New XElement(Basic + "InvoicedQuantity", New XAttribute("unitCode", NbrInvoice.Text(row, "UnitCode")), NbrInvoice.Number(row, "Quantity").ToString("0.###", CultureInfo.InvariantCulture)),
                Amount("LineExtensionAmount", NbrInvoice.Number(row, "NetAmount"), currency),
                Allowance(row, "Discount", False, currency, False),
                Allowance(row, "Charge", True, currency, False),
                A("TaxTotal",
                    Amount("TaxAmount", NbrInvoice.Number(row, "VATAmount"), currency),
                    Amount("RoundingAmount", NbrInvoice.Number(row, "GrossAmount"), currency)),
                A("Item",
                    B("Name", NbrInvoice.Text(row, "ItemName")),
                    TaxCategory("ClassifiedTaxCategory", NbrInvoice.Text(row, "VATCategory"), NbrInvoice.NullableRate(row, "VATRate"), NbrInvoice.Text(row, "TaxExemptionReasonCode"), NbrInvoice.Text(row, "TaxExemptionReason"))),
                A("Price",
                    Amount("PriceAmount", NbrInvoice.Number(row, "UnitPrice"), currency))))
        Next

        ' A positive prepaid amount adds one extra zero-value line that references the prepayment
        ' document and carries its taxable and VAT amounts.
        If NbrInvoice.Number(h, "PrepaidAmount") > 0D Then
            ' LineID values already taken by items are collected so the extra line gets a new ID.
            Dim used As HashSet(Of String) = New HashSet(Of String)(invoice.Items.AsEnumerable().Select(Function(r) NbrInvoice.Text(r, "LineID")))
            ' Takes the smallest positive integer not already used; for example, item IDs "1", "2"
            ' and "4" give the prepayment line ID 3.
            Dim lineId As Integer = 1
            While used.Contains(lineId.ToString(CultureInfo.InvariantCulture))
                lineId += 1
            End While
            root.Add(A("InvoiceLine",
                B("ID", lineId.ToString(CultureInfo.InvariantCulture)),
                B("InvoicedQuantity", "0"),
                Amount("LineExtensionAmount", 0D, currency),
                A("DocumentReference",
                    B("ID", NbrInvoice.Text(h, "PrepaymentDocumentNumber")),
                    B("UUID", NbrInvoice.Text(h, "PrepaymentInvoiceUUID")),
                    B("IssueDate", NbrInvoice.IssueInstant(h, "PrepaymentIssue").UtcDateTime.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)),
                    B("IssueTime", NbrInvoice.IssueInstant(h, "PrepaymentIssue").UtcDateTime.ToString("HH:mm:ss'Z'", CultureInfo.InvariantCulture)),
                    B("DocumentTypeCode", "386")),
                A("TaxTotal",
                    Amount("TaxAmount", 0D, currency),
                    Amount("RoundingAmount", 0D, currency),
                    A("TaxSubtotal",
                        Amount("TaxableAmount", NbrInvoice.Number(h, "PrepaymentTaxableAmount"), currency),
                        Amount("TaxAmount", NbrInvoice.Number(h, "PrepaymentVATAmount"), currency),
                        TaxCategory("TaxCategory", NbrInvoice.Text(h, "PrepaymentVATCategory"), NbrInvoice.NullableRate(h, "PrepaymentVATRate"), "", ""))),
                A("Item",
                    B("Name", "Prepayment reference"),
                    TaxCategory("ClassifiedTaxCategory", NbrInvoice.Text(h, "PrepaymentVATCategory"), NbrInvoice.NullableRate(h, "PrepaymentVATRate"), "", "")),
                A("Price", Amount("PriceAmount", 0D, currency))))
        End If
        ' Simplified invoices get no extension block. For the others, AddFirst puts UBLExtensions
        ' before CustomizationID, and the SignatureValue is left empty.
        If Not invoice.Simplified Then
            root.AddFirst(<ext:UBLExtensions xmlns:ds="http://www.w3.org/2000/09/xmldsig#" xmlns:sbc="urn:oasis:names:specification:ubl:schema:xsd:SignatureBasicComponents-2" xmlns:cbc="urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2" xmlns:sac="urn:oasis:names:specification:ubl:schema:xsd:SignatureAggregateComponents-2" xmlns:sig="urn:oasis:names:specification:ubl:schema:xsd:CommonSignatureComponents-2" xmlns:ext="urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2">
                              <ext:UBLExtension>
                                  <ext:ExtensionURI>urn:oasis:names:specification:ubl:dsig:enveloped:xades</ext:ExtensionURI>
                                  <ext:ExtensionContent>
                                      <sig:UBLDocumentSignatures>
                                          <sac:SignatureInformation>
                                              <cbc:ID>urn:oasis:names:specification:ubl:signature:1</cbc:ID>
                                              <sbc:ReferencedSignatureID>urn:oasis:names:specification:ubl:signature:Invoice</sbc:ReferencedSignatureID>
                                              <ds:Signature Id="signature">
                                                  <ds:SignedInfo>
                                                      <ds:CanonicalizationMethod Algorithm="http://www.w3.org/2006/12/xml-c14n11"/>
                                                      <ds:SignatureMethod Algorithm="http://www.w3.org/2001/04/xmldsig-more#ecdsa-sha256"/>
                                                      <ds:Reference Id="invoiceSignedData" URI="">
                                                          <ds:DigestMethod Algorithm="http://www.w3.org/2001/04/xmlenc#sha256"/>
                                                          <ds:DigestValue><%= standardDigest %></ds:DigestValue>
                                                      </ds:Reference>
                                                  </ds:SignedInfo>
                                                  <ds:SignatureValue/>
                                              </ds:Signature>
                                          </sac:SignatureInformation>
                                      </sig:UBLDocumentSignatures>
                                  </ext:ExtensionContent>
                              </ext:UBLExtension>
                          </ext:UBLExtensions>)
        End If
        ' Encoding and formatting are set by Serialize's writer settings; the declaration is
        ' written through the XmlWriter.
        Dim doc = New XDocument(New XDeclaration("1.0", "utf-8", Nothing), root)
        ' Build's result is assigned through the function name rather than returned with Return.
        Build = Serialize(doc)
    End Function

    ''' <summary>
    ''' Follows the exact element path of the block that Build inserts and selects the DigestValue
    ''' whose Reference has Id "invoiceSignedData" and an empty URI. Returns Nothing when there is
    ''' no match, and SingleOrDefault throws if more than one matches.
    ''' </summary>
    Friend Shared Function InvoiceDigest(document As XDocument) As XElement
        Return document.Root.Elements(XName.Get("UBLExtensions", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2")).Elements(XName.Get("UBLExtension", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2")).Elements(XName.Get("ExtensionContent", "urn:oasis:names:specification:ubl:schema:xsd:CommonExtensionComponents-2")).Elements(XName.Get("UBLDocumentSignatures", "urn:oasis:names:specification:ubl:schema:xsd:CommonSignatureComponents-2")).Elements(XName.Get("SignatureInformation", "urn:oasis:names:specification:ubl:schema:xsd:SignatureAggregateComponents-2")).Elements(XName.Get("Signature", "http://www.w3.org/2000/09/xmldsig#")).Elements(XName.Get("SignedInfo", "http://www.w3.org/2000/09/xmldsig#")).Elements(XName.Get("Reference", "http://www.w3.org/2000/09/xmldsig#")).Where(Function(ref) ref.@Id = "invoiceSignedData" AndAlso ref.@URI = "").Elements(XName.Get("DigestValue", "http://www.w3.org/2000/09/xmldsig#")).SingleOrDefault()
    End Function

    ''' <summary>
    ''' Writes the document to a byte array; the same settings apply to every call.
    ''' </summary>
    Friend Shared Function Serialize(document As XDocument) As Byte()
        Using stream As MemoryStream = New MemoryStream()
            ' UTF-8 without a byte order mark, indented, with LF line endings whatever the
            ' platform.
            Using writer = XmlWriter.Create(stream, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False), .Indent = True, .NewLineChars = vbLf})
                document.Save(writer)
            End Using
            ' ToArray runs after the writer's Using block ends, so everything the writer buffered
            ' has been flushed into the stream.
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Parses invoice bytes and accepts only documents whose root is the UBL Invoice element.
    ''' </summary>
    Friend Shared Function ReadSafe(bytes As Byte()) As XDocument
        Using stream As MemoryStream = New MemoryStream(bytes)
            ' Any DOCTYPE makes the reader throw, no external resolver is used, and input over
            ' 20,000,000 characters is rejected.
            Dim settings As XmlReaderSettings = New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Prohibit, .XmlResolver = Nothing, .MaxCharactersInDocument = 20000000}
            Using reader As XmlReader = XmlReader.Create(stream, settings)
                ' PreserveWhitespace keeps whitespace text nodes as they were read instead of
                ' dropping them.
                Dim document As XDocument = XDocument.Load(reader, LoadOptions.PreserveWhitespace)
                ' A document with any other root name or namespace fails with
                ' InvalidDataException, even if it is well-formed.
                If document.Root Is Nothing OrElse document.Root.Name <> InvoiceNs + "Invoice" Then Throw New InvalidDataException("Expected a UBL 2.1 Invoice document.")
                Return document
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Produces "VAT_yyyyMMddTHHmmss_number.xml", with the timestamp taken from the UTC issue
    ''' instant.
    ''' </summary>
    Friend Shared Function FileName(invoice As NbrInvoice) As String
        Dim header As DataRow = invoice.Header
        ' Flag(3) or Flag(8) selects the customer VAT number; otherwise Flag(4) selects the third
        ' party's, and the supplier's is the fallback.
        Dim issuerVat As String = If(invoice.Flag(3) OrElse invoice.Flag(8), NbrInvoice.Text(header, "CustomerVATNumber"), If(invoice.Flag(4), NbrInvoice.Text(header, "ThirdPartyVATNumber"), NbrInvoice.Text(header, "SupplierVATNumber")))
        ' Every character outside ASCII letters and digits becomes a hyphen, e.g. "A/7 B" becomes
        ' "A-7-B".
        Dim invoiceNumber As String = RegularExpressions.Regex.Replace(NbrInvoice.Text(header, "InvoiceNumber"), "[^a-zA-Z0-9]", "-")
        ' An empty VAT number or an empty invoice number after the replacement stops the call with
        ' an exception.
        If issuerVat = "" OrElse invoiceNumber = "" Then Throw New InvalidOperationException("Issuer VAT number and invoice number are required for the NBR filename.")
        Return issuerVat & "_" & NbrInvoice.IssueInstant(header, "Issue").UtcDateTime.ToString("yyyyMMdd'T'HHmmss", CultureInfo.InvariantCulture) & "_" & invoiceNumber & ".xml"
    End Function
End Class
End Namespace
