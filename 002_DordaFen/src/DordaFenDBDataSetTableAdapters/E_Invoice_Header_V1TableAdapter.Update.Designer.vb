Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_Header_V1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal InvoiceUUID As System.Guid, ByVal RevisionNo As Integer, ByVal SourceCompanyKey As String, ByVal SourceBranchKey As String, ByVal SourceDocumentType As String, ByVal SourceInvoiceKey As String, ByVal ERP_Branch As String, ByVal ERP_VoucherType As String, ByVal ERP_Voucher As String, ByVal ERP_VcNumber As Integer, ByVal CreatedUtc As Date, ByVal InvoiceNumber As String, ByVal IssueDate As Date, ByVal IssueTime As System.TimeSpan, ByVal SupplyDate As Global.System.Nullable(Of Date), ByVal InvoiceTypeCode As String, ByVal TransactionTypeCode As String, ByVal DocumentCurrencyCode As String, ByVal CustomizationID As String, ByVal ProfileID As String, ByVal TaxScheme As String, ByVal PaymentMeansCode As String, ByVal SupplierLegalName As String, ByVal SupplierVATNumber As String, ByVal SupplierIdentifier As String, ByVal SupplierIdentifierScheme As String, ByVal SupplierStreet As String, ByVal SupplierBlock As String, ByVal SupplierBuilding As String, ByVal SupplierRoom As String, ByVal SupplierCity As String, ByVal SupplierCountryCode As String, ByVal CustomerLegalName As String, ByVal CustomerVATNumber As String, ByVal CustomerStreet As String, ByVal CustomerBlock As String, ByVal CustomerBuilding As String, ByVal CustomerRoom As String, ByVal CustomerCity As String, ByVal CustomerCountryCode As String, ByVal DocumentDiscountAmount As Decimal, ByVal DocumentDiscountReason As String, ByVal DocumentDiscountVATCategory As String, ByVal DocumentDiscountVATRate As Global.System.Nullable(Of Decimal), ByVal DocumentDiscountVATReasonCode As String, ByVal DocumentDiscountVATReason As String, ByVal DocumentChargeAmount As Decimal, ByVal DocumentChargeReasonCode As String, ByVal DocumentChargeReason As String, ByVal DocumentChargeVATCategory As String, ByVal DocumentChargeVATRate As Global.System.Nullable(Of Decimal), ByVal DocumentChargeVATReasonCode As String, ByVal DocumentChargeVATReason As String, ByVal LineNetTotal As Decimal, ByVal TaxExclusiveTotal As Decimal, ByVal VATTotal As Decimal, ByVal TaxInclusiveTotal As Decimal, ByVal PrepaidAmount As Decimal, ByVal PayableRoundingAmount As Decimal, ByVal PayableAmount As Decimal, ByVal OriginalInvoiceNumber As String, ByVal OriginalInvoiceUUID As Global.System.Nullable(Of Global.System.Guid), ByVal OriginalInvoiceIssueDate As Global.System.Nullable(Of Date), ByVal AdjustmentReasonCode As String, ByVal PrepaymentDocumentNumber As String, ByVal PrepaymentInvoiceUUID As Global.System.Nullable(Of Global.System.Guid), ByVal PrepaymentIssueDate As Global.System.Nullable(Of Date), ByVal PrepaymentIssueTime As Global.System.Nullable(Of System.TimeSpan), ByVal PrepaymentDocumentTypeCode As String, ByVal PrepaymentTaxableAmount As Global.System.Nullable(Of Decimal), ByVal PrepaymentVATAmount As Global.System.Nullable(Of Decimal), ByVal PrepaymentVATCategory As String, ByVal PrepaymentVATRate As Global.System.Nullable(Of Decimal), ByVal IssueUtcOffsetMinutes As Short, ByVal PrepaymentIssueUtcOffsetMinutes As Global.System.Nullable(Of Short), ByVal CustomerIdentifier As String, ByVal CustomerIdentifierScheme As String, ByVal PaymentDate As Global.System.Nullable(Of Date), ByVal InvoicePeriodStartDate As Global.System.Nullable(Of Date), ByVal InvoicePeriodEndDate As Global.System.Nullable(Of Date), ByVal TaxCurrencyCode As String, ByVal CurrencyExchangeRate As Global.System.Nullable(Of Decimal), ByVal VATTotalBHD As Global.System.Nullable(Of Decimal), ByVal TaxInclusiveTotalBHD As Global.System.Nullable(Of Decimal), ByVal ThirdPartyName As String, ByVal ThirdPartyVATNumber As String, ByVal ThirdPartyTIN As String, ByVal ThirdPartyIdentifierScheme As String, ByVal ThirdPartyStreet As String, ByVal ThirdPartyBlock As String, ByVal ThirdPartyBuilding As String, ByVal ThirdPartyRoom As String, ByVal ThirdPartyCity As String, ByVal ThirdPartyCountryCode As String, ByVal CustomerCategory As String, ByVal Original_InvoiceUUID As System.Guid, ByVal Original_RevisionNo As Integer, ByVal Original_SourceCompanyKey As String, ByVal Original_SourceBranchKey As String, ByVal Original_SourceDocumentType As String, ByVal Original_SourceInvoiceKey As String, ByVal Original_ERP_Branch As String, ByVal Original_ERP_VoucherType As String, ByVal Original_ERP_Voucher As String, ByVal Original_ERP_VcNumber As Integer, ByVal Original_CreatedUtc As Date, ByVal Original_InvoiceNumber As String, ByVal Original_IssueDate As Date, ByVal Original_IssueTime As System.TimeSpan, ByVal Original_SupplyDate As Global.System.Nullable(Of Date), ByVal Original_InvoiceTypeCode As String, ByVal Original_TransactionTypeCode As String, ByVal Original_DocumentCurrencyCode As String, ByVal Original_CustomizationID As String, ByVal Original_ProfileID As String, ByVal Original_TaxScheme As String, ByVal Original_PaymentMeansCode As String, ByVal Original_SupplierLegalName As String, ByVal Original_SupplierVATNumber As String, ByVal Original_SupplierIdentifier As String, ByVal Original_SupplierIdentifierScheme As String, ByVal Original_SupplierStreet As String, ByVal Original_SupplierBlock As String, ByVal Original_SupplierBuilding As String, ByVal Original_SupplierRoom As String, ByVal Original_SupplierCity As String, ByVal Original_SupplierCountryCode As String, ByVal Original_CustomerLegalName As String, ByVal Original_CustomerVATNumber As String, ByVal Original_CustomerStreet As String, ByVal Original_CustomerBlock As String, ByVal Original_CustomerBuilding As String, ByVal Original_CustomerRoom As String, ByVal Original_CustomerCity As String, ByVal Original_CustomerCountryCode As String, ByVal Original_DocumentDiscountAmount As Decimal, ByVal Original_DocumentDiscountReason As String, ByVal Original_DocumentDiscountVATCategory As String, ByVal Original_DocumentDiscountVATRate As Global.System.Nullable(Of Decimal), ByVal Original_DocumentDiscountVATReasonCode As String, ByVal Original_DocumentDiscountVATReason As String, ByVal Original_DocumentChargeAmount As Decimal, ByVal Original_DocumentChargeReasonCode As String, ByVal Original_DocumentChargeReason As String, ByVal Original_DocumentChargeVATCategory As String, ByVal Original_DocumentChargeVATRate As Global.System.Nullable(Of Decimal), ByVal Original_DocumentChargeVATReasonCode As String, ByVal Original_DocumentChargeVATReason As String, ByVal Original_LineNetTotal As Decimal, ByVal Original_TaxExclusiveTotal As Decimal, ByVal Original_VATTotal As Decimal, ByVal Original_TaxInclusiveTotal As Decimal, ByVal Original_PrepaidAmount As Decimal, ByVal Original_PayableRoundingAmount As Decimal, ByVal Original_PayableAmount As Decimal, ByVal Original_OriginalInvoiceNumber As String, ByVal Original_OriginalInvoiceUUID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_OriginalInvoiceIssueDate As Global.System.Nullable(Of Date), ByVal Original_AdjustmentReasonCode As String, ByVal Original_PrepaymentDocumentNumber As String, ByVal Original_PrepaymentInvoiceUUID As Global.System.Nullable(Of Global.System.Guid), ByVal Original_PrepaymentIssueDate As Global.System.Nullable(Of Date), ByVal Original_PrepaymentIssueTime As Global.System.Nullable(Of System.TimeSpan), ByVal Original_PrepaymentDocumentTypeCode As String, ByVal Original_PrepaymentTaxableAmount As Global.System.Nullable(Of Decimal), ByVal Original_PrepaymentVATAmount As Global.System.Nullable(Of Decimal), ByVal Original_PrepaymentVATCategory As String, ByVal Original_PrepaymentVATRate As Global.System.Nullable(Of Decimal), ByVal Original_IssueUtcOffsetMinutes As Short, ByVal Original_PrepaymentIssueUtcOffsetMinutes As Global.System.Nullable(Of Short), ByVal Original_CustomerIdentifier As String, ByVal Original_CustomerIdentifierScheme As String, ByVal Original_PaymentDate As Global.System.Nullable(Of Date), ByVal Original_InvoicePeriodStartDate As Global.System.Nullable(Of Date), ByVal Original_InvoicePeriodEndDate As Global.System.Nullable(Of Date), ByVal Original_TaxCurrencyCode As String, ByVal Original_CurrencyExchangeRate As Global.System.Nullable(Of Decimal), ByVal Original_VATTotalBHD As Global.System.Nullable(Of Decimal), ByVal Original_TaxInclusiveTotalBHD As Global.System.Nullable(Of Decimal), ByVal Original_ThirdPartyName As String, ByVal Original_ThirdPartyVATNumber As String, ByVal Original_ThirdPartyTIN As String, ByVal Original_ThirdPartyIdentifierScheme As String, ByVal Original_ThirdPartyStreet As String, ByVal Original_ThirdPartyBlock As String, ByVal Original_ThirdPartyBuilding As String, ByVal Original_ThirdPartyRoom As String, ByVal Original_ThirdPartyCity As String, ByVal Original_ThirdPartyCountryCode As String, ByVal Original_CustomerCategory As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(InvoiceUUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(RevisionNo,Integer)
            If (SourceCompanyKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceCompanyKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SourceCompanyKey,String)
            End If
            If (SourceBranchKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceBranchKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SourceBranchKey,String)
            End If
            If (SourceDocumentType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceDocumentType")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SourceDocumentType,String)
            End If
            If (SourceInvoiceKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceInvoiceKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SourceInvoiceKey,String)
            End If
            If (ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Branch")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ERP_Branch,String)
            End If
            If (ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_VoucherType")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ERP_VoucherType,String)
            End If
            If (ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Voucher")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ERP_Voucher,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ERP_VcNumber,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreatedUtc,Date)
            If (InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InvoiceNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IssueDate,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IssueTime,System.TimeSpan)
            If (SupplyDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SupplyDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(InvoiceTypeCode,String)
            End If
            If (TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TransactionTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TransactionTypeCode,String)
            End If
            If (DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DocumentCurrencyCode,String)
            End If
            If (CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomizationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CustomizationID,String)
            End If
            If (ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProfileID")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ProfileID,String)
            End If
            If (TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TaxScheme,String)
            End If
            If (PaymentMeansCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PaymentMeansCode,String)
            End If
            If (SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SupplierLegalName,String)
            End If
            If (SupplierVATNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(SupplierVATNumber,String)
            End If
            If (SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SupplierIdentifier,String)
            End If
            If (SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifierScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SupplierIdentifierScheme,String)
            End If
            If (SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierStreet")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SupplierStreet,String)
            End If
            If (SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBlock")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SupplierBlock,String)
            End If
            If (SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBuilding")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SupplierBuilding,String)
            End If
            If (SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierRoom")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SupplierRoom,String)
            End If
            If (SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SupplierCity,String)
            End If
            If (SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCountryCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SupplierCountryCode,String)
            End If
            If (CustomerLegalName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CustomerLegalName,String)
            End If
            If (CustomerVATNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CustomerVATNumber,String)
            End If
            If (CustomerStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CustomerStreet,String)
            End If
            If (CustomerBlock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CustomerBlock,String)
            End If
            If (CustomerBuilding Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CustomerBuilding,String)
            End If
            If (CustomerRoom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CustomerRoom,String)
            End If
            If (CustomerCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CustomerCity,String)
            End If
            If (CustomerCountryCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(CustomerCountryCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DocumentDiscountAmount,Decimal)
            If (DocumentDiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DocumentDiscountReason,String)
            End If
            If (DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DocumentDiscountVATCategory,String)
            End If
            If (DocumentDiscountVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DocumentDiscountVATReasonCode,String)
            End If
            If (DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DocumentDiscountVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DocumentChargeAmount,Decimal)
            If (DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DocumentChargeReasonCode,String)
            End If
            If (DocumentChargeReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DocumentChargeReason,String)
            End If
            If (DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(DocumentChargeVATCategory,String)
            End If
            If (DocumentChargeVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DocumentChargeVATReasonCode,String)
            End If
            If (DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(DocumentChargeVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(LineNetTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(TaxExclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(VATTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TaxInclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(PrepaidAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(PayableRoundingAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(PayableAmount,Decimal)
            If (OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(OriginalInvoiceNumber,String)
            End If
            If (OriginalInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (OriginalInvoiceIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(AdjustmentReasonCode,String)
            End If
            If (PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PrepaymentDocumentNumber,String)
            End If
            If (PrepaymentInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(PrepaymentDocumentTypeCode,String)
            End If
            If (PrepaymentTaxableAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PrepaymentVATCategory,String)
            End If
            If (PrepaymentVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(IssueUtcOffsetMinutes,Short)
            If (PrepaymentIssueUtcOffsetMinutes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(PrepaymentIssueUtcOffsetMinutes.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (CustomerIdentifier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(CustomerIdentifier,String)
            End If
            If (CustomerIdentifierScheme Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(CustomerIdentifierScheme,String)
            End If
            If (PaymentDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(PaymentDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (InvoicePeriodStartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(InvoicePeriodStartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (InvoicePeriodEndDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(InvoicePeriodEndDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TaxCurrencyCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(TaxCurrencyCode,String)
            End If
            If (CurrencyExchangeRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(CurrencyExchangeRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (VATTotalBHD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(VATTotalBHD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TaxInclusiveTotalBHD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(TaxInclusiveTotalBHD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (ThirdPartyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(ThirdPartyName,String)
            End If
            If (ThirdPartyVATNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(ThirdPartyVATNumber,String)
            End If
            If (ThirdPartyTIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(ThirdPartyTIN,String)
            End If
            If (ThirdPartyIdentifierScheme Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(ThirdPartyIdentifierScheme,String)
            End If
            If (ThirdPartyStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(ThirdPartyStreet,String)
            End If
            If (ThirdPartyBlock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(ThirdPartyBlock,String)
            End If
            If (ThirdPartyBuilding Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(ThirdPartyBuilding,String)
            End If
            If (ThirdPartyRoom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(ThirdPartyRoom,String)
            End If
            If (ThirdPartyCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(ThirdPartyCity,String)
            End If
            If (ThirdPartyCountryCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(ThirdPartyCountryCode,String)
            End If
            If (CustomerCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(CustomerCategory,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_InvoiceUUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_RevisionNo,Integer)
            If (Original_SourceCompanyKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceCompanyKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_SourceCompanyKey,String)
            End If
            If (Original_SourceBranchKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceBranchKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_SourceBranchKey,String)
            End If
            If (Original_SourceDocumentType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceDocumentType")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_SourceDocumentType,String)
            End If
            If (Original_SourceInvoiceKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceInvoiceKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_SourceInvoiceKey,String)
            End If
            If (Original_ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Branch")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_ERP_Branch,String)
            End If
            If (Original_ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_VoucherType")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_ERP_VoucherType,String)
            End If
            If (Original_ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Voucher")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_ERP_Voucher,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_ERP_VcNumber,Integer)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_CreatedUtc,Date)
            If (Original_InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_InvoiceNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_IssueDate,Date)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_IssueTime,System.TimeSpan)
            If (Original_SupplyDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_SupplyDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_InvoiceTypeCode,String)
            End If
            If (Original_TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TransactionTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_TransactionTypeCode,String)
            End If
            If (Original_DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_DocumentCurrencyCode,String)
            End If
            If (Original_CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomizationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_CustomizationID,String)
            End If
            If (Original_ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProfileID")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_ProfileID,String)
            End If
            If (Original_TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_TaxScheme,String)
            End If
            If (Original_PaymentMeansCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_PaymentMeansCode,String)
            End If
            If (Original_SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_SupplierLegalName,String)
            End If
            If (Original_SupplierVATNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_SupplierVATNumber,String)
            End If
            If (Original_SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_SupplierIdentifier,String)
            End If
            If (Original_SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierIdentifierScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_SupplierIdentifierScheme,String)
            End If
            If (Original_SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierStreet")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_SupplierStreet,String)
            End If
            If (Original_SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierBlock")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_SupplierBlock,String)
            End If
            If (Original_SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierBuilding")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_SupplierBuilding,String)
            End If
            If (Original_SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierRoom")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_SupplierRoom,String)
            End If
            If (Original_SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_SupplierCity,String)
            End If
            If (Original_SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierCountryCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_SupplierCountryCode,String)
            End If
            If (Original_CustomerLegalName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_CustomerLegalName,String)
            End If
            If (Original_CustomerVATNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_CustomerVATNumber,String)
            End If
            If (Original_CustomerStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_CustomerStreet,String)
            End If
            If (Original_CustomerBlock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_CustomerBlock,String)
            End If
            If (Original_CustomerBuilding Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_CustomerBuilding,String)
            End If
            If (Original_CustomerRoom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_CustomerRoom,String)
            End If
            If (Original_CustomerCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_CustomerCity,String)
            End If
            If (Original_CustomerCountryCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_CustomerCountryCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_DocumentDiscountAmount,Decimal)
            If (Original_DocumentDiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_DocumentDiscountReason,String)
            End If
            If (Original_DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_DocumentDiscountVATCategory,String)
            End If
            If (Original_DocumentDiscountVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_DocumentDiscountVATReasonCode,String)
            End If
            If (Original_DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_DocumentDiscountVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_DocumentChargeAmount,Decimal)
            If (Original_DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_DocumentChargeReasonCode,String)
            End If
            If (Original_DocumentChargeReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_DocumentChargeReason,String)
            End If
            If (Original_DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_DocumentChargeVATCategory,String)
            End If
            If (Original_DocumentChargeVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_DocumentChargeVATReasonCode,String)
            End If
            If (Original_DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_DocumentChargeVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_LineNetTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_TaxExclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_VATTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_TaxInclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_PrepaidAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_PayableRoundingAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_PayableAmount,Decimal)
            If (Original_OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_OriginalInvoiceNumber,String)
            End If
            If (Original_OriginalInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_OriginalInvoiceIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_AdjustmentReasonCode,String)
            End If
            If (Original_PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_PrepaymentDocumentNumber,String)
            End If
            If (Original_PrepaymentInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentIssueTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_PrepaymentDocumentTypeCode,String)
            End If
            If (Original_PrepaymentTaxableAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentVATAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_PrepaymentVATCategory,String)
            End If
            If (Original_PrepaymentVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_IssueUtcOffsetMinutes,Short)
            If (Original_PrepaymentIssueUtcOffsetMinutes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_PrepaymentIssueUtcOffsetMinutes.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomerIdentifier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_CustomerIdentifier,String)
            End If
            If (Original_CustomerIdentifierScheme Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_CustomerIdentifierScheme,String)
            End If
            If (Original_PaymentDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_PaymentDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoicePeriodStartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_InvoicePeriodStartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoicePeriodEndDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_InvoicePeriodEndDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxCurrencyCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_TaxCurrencyCode,String)
            End If
            If (Original_CurrencyExchangeRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_CurrencyExchangeRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_VATTotalBHD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_VATTotalBHD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxInclusiveTotalBHD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_TaxInclusiveTotalBHD.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_ThirdPartyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_ThirdPartyName,String)
            End If
            If (Original_ThirdPartyVATNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_ThirdPartyVATNumber,String)
            End If
            If (Original_ThirdPartyTIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_ThirdPartyTIN,String)
            End If
            If (Original_ThirdPartyIdentifierScheme Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_ThirdPartyIdentifierScheme,String)
            End If
            If (Original_ThirdPartyStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_ThirdPartyStreet,String)
            End If
            If (Original_ThirdPartyBlock Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_ThirdPartyBlock,String)
            End If
            If (Original_ThirdPartyBuilding Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_ThirdPartyBuilding,String)
            End If
            If (Original_ThirdPartyRoom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_ThirdPartyRoom,String)
            End If
            If (Original_ThirdPartyCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_ThirdPartyCity,String)
            End If
            If (Original_ThirdPartyCountryCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_ThirdPartyCountryCode,String)
            End If
            If (Original_CustomerCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_CustomerCategory,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
