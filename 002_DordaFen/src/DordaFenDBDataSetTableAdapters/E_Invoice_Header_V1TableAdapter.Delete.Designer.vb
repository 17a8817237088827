Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_Header_V1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_InvoiceUUID As System.Guid, ByVal Original_RevisionNo As Integer, ByVal Original_SourceCompanyKey As String, ByVal Original_SourceBranchKey As String, ByVal Original_SourceDocumentType As String, ByVal Original_SourceInvoiceKey As String, ByVal Original_ERP_Branch As String, ByVal Original_ERP_VoucherType As String, ByVal Original_ERP_Voucher As String, ByVal Original_ERP_VcNumber As Integer, ByVal Original_CreatedUtc As Date, ByVal Original_InvoiceNumber As String, ByVal Original_IssueDate As Date, ByVal Original_IssueTime As System.TimeSpan, ByVal Original_SupplyDate As Nullable(Of Date), ByVal Original_InvoiceTypeCode As String, ByVal Original_TransactionTypeCode As String, ByVal Original_DocumentCurrencyCode As String, ByVal Original_CustomizationID As String, ByVal Original_ProfileID As String, ByVal Original_TaxScheme As String, ByVal Original_PaymentMeansCode As String, ByVal Original_SupplierLegalName As String, ByVal Original_SupplierVATNumber As String, ByVal Original_SupplierIdentifier As String, ByVal Original_SupplierIdentifierScheme As String, ByVal Original_SupplierStreet As String, ByVal Original_SupplierBlock As String, ByVal Original_SupplierBuilding As String, ByVal Original_SupplierRoom As String, ByVal Original_SupplierCity As String, ByVal Original_SupplierCountryCode As String, ByVal Original_CustomerLegalName As String, ByVal Original_CustomerVATNumber As String, ByVal Original_CustomerStreet As String, ByVal Original_CustomerBlock As String, ByVal Original_CustomerBuilding As String, ByVal Original_CustomerRoom As String, ByVal Original_CustomerCity As String, ByVal Original_CustomerCountryCode As String, ByVal Original_DocumentDiscountAmount As Decimal, ByVal Original_DocumentDiscountReason As String, ByVal Original_DocumentDiscountVATCategory As String, ByVal Original_DocumentDiscountVATRate As Nullable(Of Decimal), ByVal Original_DocumentDiscountVATReasonCode As String, ByVal Original_DocumentDiscountVATReason As String, ByVal Original_DocumentChargeAmount As Decimal, ByVal Original_DocumentChargeReasonCode As String, ByVal Original_DocumentChargeReason As String, ByVal Original_DocumentChargeVATCategory As String, ByVal Original_DocumentChargeVATRate As Nullable(Of Decimal), ByVal Original_DocumentChargeVATReasonCode As String, ByVal Original_DocumentChargeVATReason As String, ByVal Original_LineNetTotal As Decimal, ByVal Original_TaxExclusiveTotal As Decimal, ByVal Original_VATTotal As Decimal, ByVal Original_TaxInclusiveTotal As Decimal, ByVal Original_PrepaidAmount As Decimal, ByVal Original_PayableRoundingAmount As Decimal, ByVal Original_PayableAmount As Decimal, ByVal Original_OriginalInvoiceNumber As String, ByVal Original_OriginalInvoiceUUID As Nullable(Of System.Guid), ByVal Original_OriginalInvoiceIssueDate As Nullable(Of Date), ByVal Original_AdjustmentReasonCode As String, ByVal Original_PrepaymentDocumentNumber As String, ByVal Original_PrepaymentInvoiceUUID As Nullable(Of System.Guid), ByVal Original_PrepaymentIssueDate As Nullable(Of Date), ByVal Original_PrepaymentIssueTime As Nullable(Of System.TimeSpan), ByVal Original_PrepaymentDocumentTypeCode As String, ByVal Original_PrepaymentTaxableAmount As Nullable(Of Decimal), ByVal Original_PrepaymentVATAmount As Nullable(Of Decimal), ByVal Original_PrepaymentVATCategory As String, ByVal Original_PrepaymentVATRate As Nullable(Of Decimal), ByVal Original_IssueUtcOffsetMinutes As Short, ByVal Original_PrepaymentIssueUtcOffsetMinutes As Nullable(Of Short), ByVal Original_CustomerIdentifier As String, ByVal Original_CustomerIdentifierScheme As String, ByVal Original_PaymentDate As Nullable(Of Date), ByVal Original_InvoicePeriodStartDate As Nullable(Of Date), ByVal Original_InvoicePeriodEndDate As Nullable(Of Date), ByVal Original_TaxCurrencyCode As String, ByVal Original_CurrencyExchangeRate As Nullable(Of Decimal), ByVal Original_VATTotalBHD As Nullable(Of Decimal), ByVal Original_TaxInclusiveTotalBHD As Nullable(Of Decimal), ByVal Original_ThirdPartyName As String, ByVal Original_ThirdPartyVATNumber As String, ByVal Original_ThirdPartyTIN As String, ByVal Original_ThirdPartyIdentifierScheme As String, ByVal Original_ThirdPartyStreet As String, ByVal Original_ThirdPartyBlock As String, ByVal Original_ThirdPartyBuilding As String, ByVal Original_ThirdPartyRoom As String, ByVal Original_ThirdPartyCity As String, ByVal Original_ThirdPartyCountryCode As String, ByVal Original_CustomerCategory As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_InvoiceUUID,System.Guid)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_RevisionNo,Integer)
            If (Original_SourceCompanyKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceCompanyKey")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_SourceCompanyKey,String)
            End If
            If (Original_SourceBranchKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceBranchKey")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SourceBranchKey,String)
            End If
            If (Original_SourceDocumentType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceDocumentType")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SourceDocumentType,String)
            End If
            If (Original_SourceInvoiceKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceInvoiceKey")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_SourceInvoiceKey,String)
            End If
            If (Original_ERP_Branch Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Branch")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ERP_Branch,String)
            End If
            If (Original_ERP_VoucherType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_VoucherType")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ERP_VoucherType,String)
            End If
            If (Original_ERP_Voucher Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ERP_Voucher")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ERP_Voucher,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ERP_VcNumber,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CreatedUtc,Date)
            If (Original_InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_InvoiceNumber,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_IssueDate,Date)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_IssueTime,System.TimeSpan)
            If (Original_SupplyDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_SupplyDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceTypeCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_InvoiceTypeCode,String)
            End If
            If (Original_TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TransactionTypeCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TransactionTypeCode,String)
            End If
            If (Original_DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentCurrencyCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_DocumentCurrencyCode,String)
            End If
            If (Original_CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomizationID")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_CustomizationID,String)
            End If
            If (Original_ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProfileID")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ProfileID,String)
            End If
            If (Original_TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxScheme")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TaxScheme,String)
            End If
            If (Original_PaymentMeansCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_PaymentMeansCode,String)
            End If
            If (Original_SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierLegalName")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_SupplierLegalName,String)
            End If
            If (Original_SupplierVATNumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_SupplierVATNumber,String)
            End If
            If (Original_SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierIdentifier")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_SupplierIdentifier,String)
            End If
            If (Original_SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierIdentifierScheme")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_SupplierIdentifierScheme,String)
            End If
            If (Original_SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierStreet")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_SupplierStreet,String)
            End If
            If (Original_SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierBlock")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_SupplierBlock,String)
            End If
            If (Original_SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierBuilding")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_SupplierBuilding,String)
            End If
            If (Original_SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierRoom")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_SupplierRoom,String)
            End If
            If (Original_SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierCity")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_SupplierCity,String)
            End If
            If (Original_SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierCountryCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_SupplierCountryCode,String)
            End If
            If (Original_CustomerLegalName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_CustomerLegalName,String)
            End If
            If (Original_CustomerVATNumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_CustomerVATNumber,String)
            End If
            If (Original_CustomerStreet Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_CustomerStreet,String)
            End If
            If (Original_CustomerBlock Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_CustomerBlock,String)
            End If
            If (Original_CustomerBuilding Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_CustomerBuilding,String)
            End If
            If (Original_CustomerRoom Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_CustomerRoom,String)
            End If
            If (Original_CustomerCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_CustomerCity,String)
            End If
            If (Original_CustomerCountryCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_CustomerCountryCode,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_DocumentDiscountAmount,Decimal)
            If (Original_DocumentDiscountReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_DocumentDiscountReason,String)
            End If
            If (Original_DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_DocumentDiscountVATCategory,String)
            End If
            If (Original_DocumentDiscountVATRate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_DocumentDiscountVATReasonCode,String)
            End If
            If (Original_DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_DocumentDiscountVATReason,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_DocumentChargeAmount,Decimal)
            If (Original_DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_DocumentChargeReasonCode,String)
            End If
            If (Original_DocumentChargeReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_DocumentChargeReason,String)
            End If
            If (Original_DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_DocumentChargeVATCategory,String)
            End If
            If (Original_DocumentChargeVATRate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_DocumentChargeVATReasonCode,String)
            End If
            If (Original_DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_DocumentChargeVATReason,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_LineNetTotal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_TaxExclusiveTotal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_VATTotal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_TaxInclusiveTotal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_PrepaidAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_PayableRoundingAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_PayableAmount,Decimal)
            If (Original_OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_OriginalInvoiceNumber,String)
            End If
            If (Original_OriginalInvoiceUUID.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_OriginalInvoiceIssueDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_AdjustmentReasonCode,String)
            End If
            If (Original_PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_PrepaymentDocumentNumber,String)
            End If
            If (Original_PrepaymentInvoiceUUID.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentIssueDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentIssueTime.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_PrepaymentDocumentTypeCode,String)
            End If
            If (Original_PrepaymentTaxableAmount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentVATAmount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_PrepaymentVATCategory,String)
            End If
            If (Original_PrepaymentVATRate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_IssueUtcOffsetMinutes,Short)
            If (Original_PrepaymentIssueUtcOffsetMinutes.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_PrepaymentIssueUtcOffsetMinutes.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomerIdentifier Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_CustomerIdentifier,String)
            End If
            If (Original_CustomerIdentifierScheme Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_CustomerIdentifierScheme,String)
            End If
            If (Original_PaymentDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_PaymentDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoicePeriodStartDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_InvoicePeriodStartDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoicePeriodEndDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_InvoicePeriodEndDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxCurrencyCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_TaxCurrencyCode,String)
            End If
            If (Original_CurrencyExchangeRate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_CurrencyExchangeRate.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_VATTotalBHD.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_VATTotalBHD.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_TaxInclusiveTotalBHD.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_TaxInclusiveTotalBHD.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_ThirdPartyName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_ThirdPartyName,String)
            End If
            If (Original_ThirdPartyVATNumber Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_ThirdPartyVATNumber,String)
            End If
            If (Original_ThirdPartyTIN Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_ThirdPartyTIN,String)
            End If
            If (Original_ThirdPartyIdentifierScheme Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_ThirdPartyIdentifierScheme,String)
            End If
            If (Original_ThirdPartyStreet Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_ThirdPartyStreet,String)
            End If
            If (Original_ThirdPartyBlock Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_ThirdPartyBlock,String)
            End If
            If (Original_ThirdPartyBuilding Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_ThirdPartyBuilding,String)
            End If
            If (Original_ThirdPartyRoom Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_ThirdPartyRoom,String)
            End If
            If (Original_ThirdPartyCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_ThirdPartyCity,String)
            End If
            If (Original_ThirdPartyCountryCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_ThirdPartyCountryCode,String)
            End If
            If (Original_CustomerCategory Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_CustomerCategory,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
