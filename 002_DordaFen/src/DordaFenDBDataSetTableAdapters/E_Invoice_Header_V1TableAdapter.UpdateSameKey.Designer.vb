Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_Header_V1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SourceCompanyKey As String,  _
                    ByVal SourceBranchKey As String,  _
                    ByVal SourceDocumentType As String,  _
                    ByVal SourceInvoiceKey As String,  _
                    ByVal ERP_Branch As String,  _
                    ByVal ERP_VoucherType As String,  _
                    ByVal ERP_Voucher As String,  _
                    ByVal ERP_VcNumber As Integer,  _
                    ByVal CreatedUtc As Date,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal IssueDate As Date,  _
                    ByVal IssueTime As System.TimeSpan,  _
                    ByVal SupplyDate As Global.System.Nullable(Of Date),  _
                    ByVal InvoiceTypeCode As String,  _
                    ByVal TransactionTypeCode As String,  _
                    ByVal DocumentCurrencyCode As String,  _
                    ByVal CustomizationID As String,  _
                    ByVal ProfileID As String,  _
                    ByVal TaxScheme As String,  _
                    ByVal PaymentMeansCode As String,  _
                    ByVal SupplierLegalName As String,  _
                    ByVal SupplierVATNumber As String,  _
                    ByVal SupplierIdentifier As String,  _
                    ByVal SupplierIdentifierScheme As String,  _
                    ByVal SupplierStreet As String,  _
                    ByVal SupplierBlock As String,  _
                    ByVal SupplierBuilding As String,  _
                    ByVal SupplierRoom As String,  _
                    ByVal SupplierCity As String,  _
                    ByVal SupplierCountryCode As String,  _
                    ByVal CustomerLegalName As String,  _
                    ByVal CustomerVATNumber As String,  _
                    ByVal CustomerStreet As String,  _
                    ByVal CustomerBlock As String,  _
                    ByVal CustomerBuilding As String,  _
                    ByVal CustomerRoom As String,  _
                    ByVal CustomerCity As String,  _
                    ByVal CustomerCountryCode As String,  _
                    ByVal DocumentDiscountAmount As Decimal,  _
                    ByVal DocumentDiscountReason As String,  _
                    ByVal DocumentDiscountVATCategory As String,  _
                    ByVal DocumentDiscountVATRate As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentDiscountVATReasonCode As String,  _
                    ByVal DocumentDiscountVATReason As String,  _
                    ByVal DocumentChargeAmount As Decimal,  _
                    ByVal DocumentChargeReasonCode As String,  _
                    ByVal DocumentChargeReason As String,  _
                    ByVal DocumentChargeVATCategory As String,  _
                    ByVal DocumentChargeVATRate As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentChargeVATReasonCode As String,  _
                    ByVal DocumentChargeVATReason As String,  _
                    ByVal LineNetTotal As Decimal,  _
                    ByVal TaxExclusiveTotal As Decimal,  _
                    ByVal VATTotal As Decimal,  _
                    ByVal TaxInclusiveTotal As Decimal,  _
                    ByVal PrepaidAmount As Decimal,  _
                    ByVal PayableRoundingAmount As Decimal,  _
                    ByVal PayableAmount As Decimal,  _
                    ByVal OriginalInvoiceNumber As String,  _
                    ByVal OriginalInvoiceUUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal OriginalInvoiceIssueDate As Global.System.Nullable(Of Date),  _
                    ByVal AdjustmentReasonCode As String,  _
                    ByVal PrepaymentDocumentNumber As String,  _
                    ByVal PrepaymentInvoiceUUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal PrepaymentIssueDate As Global.System.Nullable(Of Date),  _
                    ByVal PrepaymentIssueTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal PrepaymentDocumentTypeCode As String,  _
                    ByVal PrepaymentTaxableAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PrepaymentVATAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PrepaymentVATCategory As String,  _
                    ByVal PrepaymentVATRate As Global.System.Nullable(Of Decimal),  _
                    ByVal IssueUtcOffsetMinutes As Short,  _
                    ByVal PrepaymentIssueUtcOffsetMinutes As Global.System.Nullable(Of Short),  _
                    ByVal CustomerIdentifier As String,  _
                    ByVal CustomerIdentifierScheme As String,  _
                    ByVal PaymentDate As Global.System.Nullable(Of Date),  _
                    ByVal InvoicePeriodStartDate As Global.System.Nullable(Of Date),  _
                    ByVal InvoicePeriodEndDate As Global.System.Nullable(Of Date),  _
                    ByVal TaxCurrencyCode As String,  _
                    ByVal CurrencyExchangeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal VATTotalBHD As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxInclusiveTotalBHD As Global.System.Nullable(Of Decimal),  _
                    ByVal ThirdPartyName As String,  _
                    ByVal ThirdPartyVATNumber As String,  _
                    ByVal ThirdPartyTIN As String,  _
                    ByVal ThirdPartyIdentifierScheme As String,  _
                    ByVal ThirdPartyStreet As String,  _
                    ByVal ThirdPartyBlock As String,  _
                    ByVal ThirdPartyBuilding As String,  _
                    ByVal ThirdPartyRoom As String,  _
                    ByVal ThirdPartyCity As String,  _
                    ByVal ThirdPartyCountryCode As String,  _
                    ByVal CustomerCategory As String,  _
                    ByVal Original_InvoiceUUID As System.Guid,  _
                    ByVal Original_RevisionNo As Integer,  _
                    ByVal Original_SourceCompanyKey As String,  _
                    ByVal Original_SourceBranchKey As String,  _
                    ByVal Original_SourceDocumentType As String,  _
                    ByVal Original_SourceInvoiceKey As String,  _
                    ByVal Original_ERP_Branch As String,  _
                    ByVal Original_ERP_VoucherType As String,  _
                    ByVal Original_ERP_Voucher As String,  _
                    ByVal Original_ERP_VcNumber As Integer,  _
                    ByVal Original_CreatedUtc As Date,  _
                    ByVal Original_InvoiceNumber As String,  _
                    ByVal Original_IssueDate As Date,  _
                    ByVal Original_IssueTime As System.TimeSpan,  _
                    ByVal Original_SupplyDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_InvoiceTypeCode As String,  _
                    ByVal Original_TransactionTypeCode As String,  _
                    ByVal Original_DocumentCurrencyCode As String,  _
                    ByVal Original_CustomizationID As String,  _
                    ByVal Original_ProfileID As String,  _
                    ByVal Original_TaxScheme As String,  _
                    ByVal Original_PaymentMeansCode As String,  _
                    ByVal Original_SupplierLegalName As String,  _
                    ByVal Original_SupplierVATNumber As String,  _
                    ByVal Original_SupplierIdentifier As String,  _
                    ByVal Original_SupplierIdentifierScheme As String,  _
                    ByVal Original_SupplierStreet As String,  _
                    ByVal Original_SupplierBlock As String,  _
                    ByVal Original_SupplierBuilding As String,  _
                    ByVal Original_SupplierRoom As String,  _
                    ByVal Original_SupplierCity As String,  _
                    ByVal Original_SupplierCountryCode As String,  _
                    ByVal Original_CustomerLegalName As String,  _
                    ByVal Original_CustomerVATNumber As String,  _
                    ByVal Original_CustomerStreet As String,  _
                    ByVal Original_CustomerBlock As String,  _
                    ByVal Original_CustomerBuilding As String,  _
                    ByVal Original_CustomerRoom As String,  _
                    ByVal Original_CustomerCity As String,  _
                    ByVal Original_CustomerCountryCode As String,  _
                    ByVal Original_DocumentDiscountAmount As Decimal,  _
                    ByVal Original_DocumentDiscountReason As String,  _
                    ByVal Original_DocumentDiscountVATCategory As String,  _
                    ByVal Original_DocumentDiscountVATRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentDiscountVATReasonCode As String,  _
                    ByVal Original_DocumentDiscountVATReason As String,  _
                    ByVal Original_DocumentChargeAmount As Decimal,  _
                    ByVal Original_DocumentChargeReasonCode As String,  _
                    ByVal Original_DocumentChargeReason As String,  _
                    ByVal Original_DocumentChargeVATCategory As String,  _
                    ByVal Original_DocumentChargeVATRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentChargeVATReasonCode As String,  _
                    ByVal Original_DocumentChargeVATReason As String,  _
                    ByVal Original_LineNetTotal As Decimal,  _
                    ByVal Original_TaxExclusiveTotal As Decimal,  _
                    ByVal Original_VATTotal As Decimal,  _
                    ByVal Original_TaxInclusiveTotal As Decimal,  _
                    ByVal Original_PrepaidAmount As Decimal,  _
                    ByVal Original_PayableRoundingAmount As Decimal,  _
                    ByVal Original_PayableAmount As Decimal,  _
                    ByVal Original_OriginalInvoiceNumber As String,  _
                    ByVal Original_OriginalInvoiceUUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_OriginalInvoiceIssueDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_AdjustmentReasonCode As String,  _
                    ByVal Original_PrepaymentDocumentNumber As String,  _
                    ByVal Original_PrepaymentInvoiceUUID As Global.System.Nullable(Of Global.System.Guid),  _
                    ByVal Original_PrepaymentIssueDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PrepaymentIssueTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal Original_PrepaymentDocumentTypeCode As String,  _
                    ByVal Original_PrepaymentTaxableAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PrepaymentVATAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PrepaymentVATCategory As String,  _
                    ByVal Original_PrepaymentVATRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IssueUtcOffsetMinutes As Short,  _
                    ByVal Original_PrepaymentIssueUtcOffsetMinutes As Global.System.Nullable(Of Short),  _
                    ByVal Original_CustomerIdentifier As String,  _
                    ByVal Original_CustomerIdentifierScheme As String,  _
                    ByVal Original_PaymentDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_InvoicePeriodStartDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_InvoicePeriodEndDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_TaxCurrencyCode As String,  _
                    ByVal Original_CurrencyExchangeRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_VATTotalBHD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxInclusiveTotalBHD As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ThirdPartyName As String,  _
                    ByVal Original_ThirdPartyVATNumber As String,  _
                    ByVal Original_ThirdPartyTIN As String,  _
                    ByVal Original_ThirdPartyIdentifierScheme As String,  _
                    ByVal Original_ThirdPartyStreet As String,  _
                    ByVal Original_ThirdPartyBlock As String,  _
                    ByVal Original_ThirdPartyBuilding As String,  _
                    ByVal Original_ThirdPartyRoom As String,  _
                    ByVal Original_ThirdPartyCity As String,  _
                    ByVal Original_ThirdPartyCountryCode As String,  _
                    ByVal Original_CustomerCategory As String) As Integer
            Return Me.Update(Original_InvoiceUUID, Original_RevisionNo, SourceCompanyKey, SourceBranchKey, SourceDocumentType, SourceInvoiceKey, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_VcNumber, CreatedUtc, InvoiceNumber, IssueDate, IssueTime, SupplyDate, InvoiceTypeCode, TransactionTypeCode, DocumentCurrencyCode, CustomizationID, ProfileID, TaxScheme, PaymentMeansCode, SupplierLegalName, SupplierVATNumber, SupplierIdentifier, SupplierIdentifierScheme, SupplierStreet, SupplierBlock, SupplierBuilding, SupplierRoom, SupplierCity, SupplierCountryCode, CustomerLegalName, CustomerVATNumber, CustomerStreet, CustomerBlock, CustomerBuilding, CustomerRoom, CustomerCity, CustomerCountryCode, DocumentDiscountAmount, DocumentDiscountReason, DocumentDiscountVATCategory, DocumentDiscountVATRate, DocumentDiscountVATReasonCode, DocumentDiscountVATReason, DocumentChargeAmount, DocumentChargeReasonCode, DocumentChargeReason, DocumentChargeVATCategory, DocumentChargeVATRate, DocumentChargeVATReasonCode, DocumentChargeVATReason, LineNetTotal, TaxExclusiveTotal, VATTotal, TaxInclusiveTotal, PrepaidAmount, PayableRoundingAmount, PayableAmount, OriginalInvoiceNumber, OriginalInvoiceUUID, OriginalInvoiceIssueDate, AdjustmentReasonCode, PrepaymentDocumentNumber, PrepaymentInvoiceUUID, PrepaymentIssueDate, PrepaymentIssueTime, PrepaymentDocumentTypeCode, PrepaymentTaxableAmount, PrepaymentVATAmount, PrepaymentVATCategory, PrepaymentVATRate, IssueUtcOffsetMinutes, PrepaymentIssueUtcOffsetMinutes, CustomerIdentifier, CustomerIdentifierScheme, PaymentDate, InvoicePeriodStartDate, InvoicePeriodEndDate, TaxCurrencyCode, CurrencyExchangeRate, VATTotalBHD, TaxInclusiveTotalBHD, ThirdPartyName, ThirdPartyVATNumber, ThirdPartyTIN, ThirdPartyIdentifierScheme, ThirdPartyStreet, ThirdPartyBlock, ThirdPartyBuilding, ThirdPartyRoom, ThirdPartyCity, ThirdPartyCountryCode, CustomerCategory, Original_InvoiceUUID, Original_RevisionNo, Original_SourceCompanyKey, Original_SourceBranchKey, Original_SourceDocumentType, Original_SourceInvoiceKey, Original_ERP_Branch, Original_ERP_VoucherType, Original_ERP_Voucher, Original_ERP_VcNumber, Original_CreatedUtc, Original_InvoiceNumber, Original_IssueDate, Original_IssueTime, Original_SupplyDate, Original_InvoiceTypeCode, Original_TransactionTypeCode, Original_DocumentCurrencyCode, Original_CustomizationID, Original_ProfileID, Original_TaxScheme, Original_PaymentMeansCode, Original_SupplierLegalName, Original_SupplierVATNumber, Original_SupplierIdentifier, Original_SupplierIdentifierScheme, Original_SupplierStreet, Original_SupplierBlock, Original_SupplierBuilding, Original_SupplierRoom, Original_SupplierCity, Original_SupplierCountryCode, Original_CustomerLegalName, Original_CustomerVATNumber, Original_CustomerStreet, Original_CustomerBlock, Original_CustomerBuilding, Original_CustomerRoom, Original_CustomerCity, Original_CustomerCountryCode, Original_DocumentDiscountAmount, Original_DocumentDiscountReason, Original_DocumentDiscountVATCategory, Original_DocumentDiscountVATRate, Original_DocumentDiscountVATReasonCode, Original_DocumentDiscountVATReason, Original_DocumentChargeAmount, Original_DocumentChargeReasonCode, Original_DocumentChargeReason, Original_DocumentChargeVATCategory, Original_DocumentChargeVATRate, Original_DocumentChargeVATReasonCode, Original_DocumentChargeVATReason, Original_LineNetTotal, Original_TaxExclusiveTotal, Original_VATTotal, Original_TaxInclusiveTotal, Original_PrepaidAmount, Original_PayableRoundingAmount, Original_PayableAmount, Original_OriginalInvoiceNumber, Original_OriginalInvoiceUUID, Original_OriginalInvoiceIssueDate, Original_AdjustmentReasonCode, Original_PrepaymentDocumentNumber, Original_PrepaymentInvoiceUUID, Original_PrepaymentIssueDate, Original_PrepaymentIssueTime, Original_PrepaymentDocumentTypeCode, Original_PrepaymentTaxableAmount, Original_PrepaymentVATAmount, Original_PrepaymentVATCategory, Original_PrepaymentVATRate, Original_IssueUtcOffsetMinutes, Original_PrepaymentIssueUtcOffsetMinutes, Original_CustomerIdentifier, Original_CustomerIdentifierScheme, Original_PaymentDate, Original_InvoicePeriodStartDate, Original_InvoicePeriodEndDate, Original_TaxCurrencyCode, Original_CurrencyExchangeRate, Original_VATTotalBHD, Original_TaxInclusiveTotalBHD, Original_ThirdPartyName, Original_ThirdPartyVATNumber, Original_ThirdPartyTIN, Original_ThirdPartyIdentifierScheme, Original_ThirdPartyStreet, Original_ThirdPartyBlock, Original_ThirdPartyBuilding, Original_ThirdPartyRoom, Original_ThirdPartyCity, Original_ThirdPartyCountryCode, Original_CustomerCategory)
        End Function
    End Class
    
End Namespace
