Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_Header_V1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal InvoiceUUID As System.Guid, ByVal RevisionNo As Integer, ByVal SourceCompanyKey As String, ByVal SourceBranchKey As String, ByVal SourceDocumentType As String, ByVal SourceInvoiceKey As String, ByVal ERP_Branch As String, ByVal ERP_VoucherType As String, ByVal ERP_Voucher As String, ByVal ERP_VcNumber As Integer, ByVal CreatedUtc As Date, ByVal InvoiceNumber As String, ByVal IssueDate As Date, ByVal IssueTime As System.TimeSpan, ByVal SupplyDate As Global.System.Nullable(Of Date), ByVal InvoiceTypeCode As String, ByVal TransactionTypeCode As String, ByVal DocumentCurrencyCode As String, ByVal CustomizationID As String, ByVal ProfileID As String, ByVal TaxScheme As String, ByVal PaymentMeansCode As String, ByVal SupplierLegalName As String, ByVal SupplierVATNumber As String, ByVal SupplierIdentifier As String, ByVal SupplierIdentifierScheme As String, ByVal SupplierStreet As String, ByVal SupplierBlock As String, ByVal SupplierBuilding As String, ByVal SupplierRoom As String, ByVal SupplierCity As String, ByVal SupplierCountryCode As String, ByVal CustomerLegalName As String, ByVal CustomerVATNumber As String, ByVal CustomerStreet As String, ByVal CustomerBlock As String, ByVal CustomerBuilding As String, ByVal CustomerRoom As String, ByVal CustomerCity As String, ByVal CustomerCountryCode As String, ByVal DocumentDiscountAmount As Decimal, ByVal DocumentDiscountReason As String, ByVal DocumentDiscountVATCategory As String, ByVal DocumentDiscountVATRate As Global.System.Nullable(Of Decimal), ByVal DocumentDiscountVATReasonCode As String, ByVal DocumentDiscountVATReason As String, ByVal DocumentChargeAmount As Decimal, ByVal DocumentChargeReasonCode As String, ByVal DocumentChargeReason As String, ByVal DocumentChargeVATCategory As String, ByVal DocumentChargeVATRate As Global.System.Nullable(Of Decimal), ByVal DocumentChargeVATReasonCode As String, ByVal DocumentChargeVATReason As String, ByVal LineNetTotal As Decimal, ByVal TaxExclusiveTotal As Decimal, ByVal VATTotal As Decimal, ByVal TaxInclusiveTotal As Decimal, ByVal PrepaidAmount As Decimal, ByVal PayableRoundingAmount As Decimal, ByVal PayableAmount As Decimal, ByVal OriginalInvoiceNumber As String, ByVal OriginalInvoiceUUID As Global.System.Nullable(Of Global.System.Guid), ByVal OriginalInvoiceIssueDate As Global.System.Nullable(Of Date), ByVal AdjustmentReasonCode As String, ByVal PrepaymentDocumentNumber As String, ByVal PrepaymentInvoiceUUID As Global.System.Nullable(Of Global.System.Guid), ByVal PrepaymentIssueDate As Global.System.Nullable(Of Date), ByVal PrepaymentIssueTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal PrepaymentDocumentTypeCode As String, ByVal PrepaymentTaxableAmount As Global.System.Nullable(Of Decimal), ByVal PrepaymentVATAmount As Global.System.Nullable(Of Decimal), ByVal PrepaymentVATCategory As String, ByVal PrepaymentVATRate As Global.System.Nullable(Of Decimal), ByVal IssueUtcOffsetMinutes As Short, ByVal PrepaymentIssueUtcOffsetMinutes As Global.System.Nullable(Of Short), ByVal CustomerIdentifier As String, ByVal CustomerIdentifierScheme As String, ByVal PaymentDate As Global.System.Nullable(Of Date), ByVal InvoicePeriodStartDate As Global.System.Nullable(Of Date), ByVal InvoicePeriodEndDate As Global.System.Nullable(Of Date), ByVal TaxCurrencyCode As String, ByVal CurrencyExchangeRate As Global.System.Nullable(Of Decimal), ByVal VATTotalBHD As Global.System.Nullable(Of Decimal), ByVal TaxInclusiveTotalBHD As Global.System.Nullable(Of Decimal), ByVal ThirdPartyName As String, ByVal ThirdPartyVATNumber As String, ByVal ThirdPartyTIN As String, ByVal ThirdPartyIdentifierScheme As String, ByVal ThirdPartyStreet As String, ByVal ThirdPartyBlock As String, ByVal ThirdPartyBuilding As String, ByVal ThirdPartyRoom As String, ByVal ThirdPartyCity As String, ByVal ThirdPartyCountryCode As String, ByVal CustomerCategory As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(InvoiceUUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(RevisionNo,Integer)
            If (SourceCompanyKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceCompanyKey")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SourceCompanyKey,String)
            End If
            If (SourceBranchKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceBranchKey")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SourceBranchKey,String)
            End If
            If (SourceDocumentType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceDocumentType")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SourceDocumentType,String)
            End If
            If (SourceInvoiceKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceInvoiceKey")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SourceInvoiceKey,String)
            End If
            If (ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Branch")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ERP_Branch,String)
            End If
            If (ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_VoucherType")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ERP_VoucherType,String)
            End If
            If (ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ERP_Voucher")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ERP_Voucher,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ERP_VcNumber,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreatedUtc,Date)
            If (InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(InvoiceNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(IssueDate,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(IssueTime,System.TimeSpan)
            If (SupplyDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SupplyDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceTypeCode")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(InvoiceTypeCode,String)
            End If
            If (TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TransactionTypeCode")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TransactionTypeCode,String)
            End If
            If (DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentCurrencyCode")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DocumentCurrencyCode,String)
            End If
            If (CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomizationID")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CustomizationID,String)
            End If
            If (ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProfileID")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ProfileID,String)
            End If
            If (TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxScheme")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(TaxScheme,String)
            End If
            If (PaymentMeansCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PaymentMeansCode,String)
            End If
            If (SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierLegalName")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SupplierLegalName,String)
            End If
            If (SupplierVATNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SupplierVATNumber,String)
            End If
            If (SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifier")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SupplierIdentifier,String)
            End If
            If (SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifierScheme")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SupplierIdentifierScheme,String)
            End If
            If (SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierStreet")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SupplierStreet,String)
            End If
            If (SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBlock")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SupplierBlock,String)
            End If
            If (SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBuilding")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SupplierBuilding,String)
            End If
            If (SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierRoom")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SupplierRoom,String)
            End If
            If (SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCity")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SupplierCity,String)
            End If
            If (SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCountryCode")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SupplierCountryCode,String)
            End If
            If (CustomerLegalName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CustomerLegalName,String)
            End If
            If (CustomerVATNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CustomerVATNumber,String)
            End If
            If (CustomerStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CustomerStreet,String)
            End If
            If (CustomerBlock Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CustomerBlock,String)
            End If
            If (CustomerBuilding Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CustomerBuilding,String)
            End If
            If (CustomerRoom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CustomerRoom,String)
            End If
            If (CustomerCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CustomerCity,String)
            End If
            If (CustomerCountryCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CustomerCountryCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(DocumentDiscountAmount,Decimal)
            If (DocumentDiscountReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DocumentDiscountReason,String)
            End If
            If (DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DocumentDiscountVATCategory,String)
            End If
            If (DocumentDiscountVATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DocumentDiscountVATReasonCode,String)
            End If
            If (DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DocumentDiscountVATReason,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(DocumentChargeAmount,Decimal)
            If (DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DocumentChargeReasonCode,String)
            End If
            If (DocumentChargeReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DocumentChargeReason,String)
            End If
            If (DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DocumentChargeVATCategory,String)
            End If
            If (DocumentChargeVATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DocumentChargeVATReasonCode,String)
            End If
            If (DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(DocumentChargeVATReason,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(LineNetTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(TaxExclusiveTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(VATTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(TaxInclusiveTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(PrepaidAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(PayableRoundingAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(PayableAmount,Decimal)
            If (OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(OriginalInvoiceNumber,String)
            End If
            If (OriginalInvoiceUUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (OriginalInvoiceIssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(AdjustmentReasonCode,String)
            End If
            If (PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PrepaymentDocumentNumber,String)
            End If
            If (PrepaymentInvoiceUUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(PrepaymentDocumentTypeCode,String)
            End If
            If (PrepaymentTaxableAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(PrepaymentVATCategory,String)
            End If
            If (PrepaymentVATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(IssueUtcOffsetMinutes,Short)
            If (PrepaymentIssueUtcOffsetMinutes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(PrepaymentIssueUtcOffsetMinutes.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (CustomerIdentifier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(CustomerIdentifier,String)
            End If
            If (CustomerIdentifierScheme Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(CustomerIdentifierScheme,String)
            End If
            If (PaymentDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(PaymentDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (InvoicePeriodStartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(InvoicePeriodStartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (InvoicePeriodEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(InvoicePeriodEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TaxCurrencyCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(TaxCurrencyCode,String)
            End If
            If (CurrencyExchangeRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(CurrencyExchangeRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (VATTotalBHD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(VATTotalBHD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TaxInclusiveTotalBHD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(TaxInclusiveTotalBHD.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (ThirdPartyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(ThirdPartyName,String)
            End If
            If (ThirdPartyVATNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(ThirdPartyVATNumber,String)
            End If
            If (ThirdPartyTIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(ThirdPartyTIN,String)
            End If
            If (ThirdPartyIdentifierScheme Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(ThirdPartyIdentifierScheme,String)
            End If
            If (ThirdPartyStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(ThirdPartyStreet,String)
            End If
            If (ThirdPartyBlock Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(ThirdPartyBlock,String)
            End If
            If (ThirdPartyBuilding Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(ThirdPartyBuilding,String)
            End If
            If (ThirdPartyRoom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(ThirdPartyRoom,String)
            End If
            If (ThirdPartyCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(ThirdPartyCity,String)
            End If
            If (ThirdPartyCountryCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(ThirdPartyCountryCode,String)
            End If
            If (CustomerCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(CustomerCategory,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
