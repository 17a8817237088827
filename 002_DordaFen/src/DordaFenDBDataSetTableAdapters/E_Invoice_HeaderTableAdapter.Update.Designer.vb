Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_HeaderTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal InvoiceUUID As System.Guid,  _
                    ByVal RevisionNo As Integer,  _
                    ByVal SourceCompanyKey As String,  _
                    ByVal SourceBranchKey As String,  _
                    ByVal SourceDocumentType As String,  _
                    ByVal SourceInvoiceKey As String,  _
                    ByVal CreatedUtc As Date,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal IssueDate As Date,  _
                    ByVal IssueTime As System.TimeSpan,  _
                    ByVal SupplyDate As Date,  _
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
                    ByVal Original_InvoiceUUID As System.Guid,  _
                    ByVal Original_RevisionNo As Integer,  _
                    ByVal Original_SourceCompanyKey As String,  _
                    ByVal Original_SourceBranchKey As String,  _
                    ByVal Original_SourceDocumentType As String,  _
                    ByVal Original_SourceInvoiceKey As String,  _
                    ByVal Original_CreatedUtc As Date,  _
                    ByVal Original_InvoiceNumber As String,  _
                    ByVal Original_IssueDate As Date,  _
                    ByVal Original_IssueTime As System.TimeSpan,  _
                    ByVal Original_SupplyDate As Date,  _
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
                    ByVal Original_PrepaymentVATRate As Global.System.Nullable(Of Decimal)) As Integer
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
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CreatedUtc,Date)
            If (InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(InvoiceNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IssueDate,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IssueTime,System.TimeSpan)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SupplyDate,Date)
            If (InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InvoiceTypeCode,String)
            End If
            If (TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TransactionTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TransactionTypeCode,String)
            End If
            If (DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DocumentCurrencyCode,String)
            End If
            If (CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomizationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CustomizationID,String)
            End If
            If (ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProfileID")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ProfileID,String)
            End If
            If (TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TaxScheme,String)
            End If
            If (PaymentMeansCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentMeansCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PaymentMeansCode,String)
            End If
            If (SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SupplierLegalName,String)
            End If
            If (SupplierVATNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierVATNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SupplierVATNumber,String)
            End If
            If (SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SupplierIdentifier,String)
            End If
            If (SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifierScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(SupplierIdentifierScheme,String)
            End If
            If (SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierStreet")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SupplierStreet,String)
            End If
            If (SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBlock")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(SupplierBlock,String)
            End If
            If (SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBuilding")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SupplierBuilding,String)
            End If
            If (SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierRoom")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SupplierRoom,String)
            End If
            If (SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SupplierCity,String)
            End If
            If (SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCountryCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SupplierCountryCode,String)
            End If
            If (CustomerLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CustomerLegalName,String)
            End If
            If (CustomerVATNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerVATNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(CustomerVATNumber,String)
            End If
            If (CustomerStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerStreet")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CustomerStreet,String)
            End If
            If (CustomerBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerBlock")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CustomerBlock,String)
            End If
            If (CustomerBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerBuilding")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(CustomerBuilding,String)
            End If
            If (CustomerRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerRoom")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CustomerRoom,String)
            End If
            If (CustomerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CustomerCity,String)
            End If
            If (CustomerCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerCountryCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CustomerCountryCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DocumentDiscountAmount,Decimal)
            If (DocumentDiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DocumentDiscountReason,String)
            End If
            If (DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(DocumentDiscountVATCategory,String)
            End If
            If (DocumentDiscountVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DocumentDiscountVATReasonCode,String)
            End If
            If (DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(DocumentDiscountVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(DocumentChargeAmount,Decimal)
            If (DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(DocumentChargeReasonCode,String)
            End If
            If (DocumentChargeReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DocumentChargeReason,String)
            End If
            If (DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(DocumentChargeVATCategory,String)
            End If
            If (DocumentChargeVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DocumentChargeVATReasonCode,String)
            End If
            If (DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DocumentChargeVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(LineNetTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(TaxExclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(VATTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TaxInclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PrepaidAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PayableRoundingAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(PayableAmount,Decimal)
            If (OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(OriginalInvoiceNumber,String)
            End If
            If (OriginalInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (OriginalInvoiceIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(AdjustmentReasonCode,String)
            End If
            If (PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(PrepaymentDocumentNumber,String)
            End If
            If (PrepaymentInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PrepaymentDocumentTypeCode,String)
            End If
            If (PrepaymentTaxableAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(PrepaymentVATCategory,String)
            End If
            If (PrepaymentVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_InvoiceUUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_RevisionNo,Integer)
            If (Original_SourceCompanyKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceCompanyKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_SourceCompanyKey,String)
            End If
            If (Original_SourceBranchKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceBranchKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_SourceBranchKey,String)
            End If
            If (Original_SourceDocumentType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceDocumentType")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_SourceDocumentType,String)
            End If
            If (Original_SourceInvoiceKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceInvoiceKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_SourceInvoiceKey,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_CreatedUtc,Date)
            If (Original_InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_InvoiceNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_IssueDate,Date)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_IssueTime,System.TimeSpan)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_SupplyDate,Date)
            If (Original_InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_InvoiceTypeCode,String)
            End If
            If (Original_TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TransactionTypeCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_TransactionTypeCode,String)
            End If
            If (Original_DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentCurrencyCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_DocumentCurrencyCode,String)
            End If
            If (Original_CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomizationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_CustomizationID,String)
            End If
            If (Original_ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProfileID")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ProfileID,String)
            End If
            If (Original_TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_TaxScheme,String)
            End If
            If (Original_PaymentMeansCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentMeansCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_PaymentMeansCode,String)
            End If
            If (Original_SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_SupplierLegalName,String)
            End If
            If (Original_SupplierVATNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierVATNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_SupplierVATNumber,String)
            End If
            If (Original_SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_SupplierIdentifier,String)
            End If
            If (Original_SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierIdentifierScheme")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_SupplierIdentifierScheme,String)
            End If
            If (Original_SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierStreet")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_SupplierStreet,String)
            End If
            If (Original_SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierBlock")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_SupplierBlock,String)
            End If
            If (Original_SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierBuilding")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_SupplierBuilding,String)
            End If
            If (Original_SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierRoom")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_SupplierRoom,String)
            End If
            If (Original_SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_SupplierCity,String)
            End If
            If (Original_SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SupplierCountryCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_SupplierCountryCode,String)
            End If
            If (Original_CustomerLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_CustomerLegalName,String)
            End If
            If (Original_CustomerVATNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerVATNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_CustomerVATNumber,String)
            End If
            If (Original_CustomerStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerStreet")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_CustomerStreet,String)
            End If
            If (Original_CustomerBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerBlock")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CustomerBlock,String)
            End If
            If (Original_CustomerBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerBuilding")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_CustomerBuilding,String)
            End If
            If (Original_CustomerRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerRoom")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_CustomerRoom,String)
            End If
            If (Original_CustomerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_CustomerCity,String)
            End If
            If (Original_CustomerCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CustomerCountryCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_CustomerCountryCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_DocumentDiscountAmount,Decimal)
            If (Original_DocumentDiscountReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_DocumentDiscountReason,String)
            End If
            If (Original_DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_DocumentDiscountVATCategory,String)
            End If
            If (Original_DocumentDiscountVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_DocumentDiscountVATReasonCode,String)
            End If
            If (Original_DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_DocumentDiscountVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_DocumentChargeAmount,Decimal)
            If (Original_DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DocumentChargeReasonCode,String)
            End If
            If (Original_DocumentChargeReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_DocumentChargeReason,String)
            End If
            If (Original_DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_DocumentChargeVATCategory,String)
            End If
            If (Original_DocumentChargeVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_DocumentChargeVATReasonCode,String)
            End If
            If (Original_DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_DocumentChargeVATReason,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_LineNetTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_TaxExclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_VATTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_TaxInclusiveTotal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_PrepaidAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_PayableRoundingAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_PayableAmount,Decimal)
            If (Original_OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_OriginalInvoiceNumber,String)
            End If
            If (Original_OriginalInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_OriginalInvoiceIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_AdjustmentReasonCode,String)
            End If
            If (Original_PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_PrepaymentDocumentNumber,String)
            End If
            If (Original_PrepaymentInvoiceUUID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentIssueTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_PrepaymentDocumentTypeCode,String)
            End If
            If (Original_PrepaymentTaxableAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentVATAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_PrepaymentVATCategory,String)
            End If
            If (Original_PrepaymentVATRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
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
