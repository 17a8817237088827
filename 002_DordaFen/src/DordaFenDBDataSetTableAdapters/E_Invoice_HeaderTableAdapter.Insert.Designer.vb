Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_HeaderTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal PrepaymentVATRate As Global.System.Nullable(Of Decimal)) As Integer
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
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CreatedUtc,Date)
            If (InvoiceNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(InvoiceNumber,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(IssueDate,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(IssueTime,System.TimeSpan)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(SupplyDate,Date)
            If (InvoiceTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceTypeCode")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(InvoiceTypeCode,String)
            End If
            If (TransactionTypeCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TransactionTypeCode")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TransactionTypeCode,String)
            End If
            If (DocumentCurrencyCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentCurrencyCode")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DocumentCurrencyCode,String)
            End If
            If (CustomizationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomizationID")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CustomizationID,String)
            End If
            If (ProfileID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProfileID")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ProfileID,String)
            End If
            If (TaxScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxScheme")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TaxScheme,String)
            End If
            If (PaymentMeansCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentMeansCode")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(PaymentMeansCode,String)
            End If
            If (SupplierLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierLegalName")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(SupplierLegalName,String)
            End If
            If (SupplierVATNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierVATNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SupplierVATNumber,String)
            End If
            If (SupplierIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifier")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SupplierIdentifier,String)
            End If
            If (SupplierIdentifierScheme Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierIdentifierScheme")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SupplierIdentifierScheme,String)
            End If
            If (SupplierStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierStreet")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SupplierStreet,String)
            End If
            If (SupplierBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBlock")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SupplierBlock,String)
            End If
            If (SupplierBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierBuilding")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SupplierBuilding,String)
            End If
            If (SupplierRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierRoom")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SupplierRoom,String)
            End If
            If (SupplierCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCity")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SupplierCity,String)
            End If
            If (SupplierCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SupplierCountryCode")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(SupplierCountryCode,String)
            End If
            If (CustomerLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerLegalName")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(CustomerLegalName,String)
            End If
            If (CustomerVATNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerVATNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CustomerVATNumber,String)
            End If
            If (CustomerStreet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerStreet")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CustomerStreet,String)
            End If
            If (CustomerBlock Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerBlock")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CustomerBlock,String)
            End If
            If (CustomerBuilding Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerBuilding")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(CustomerBuilding,String)
            End If
            If (CustomerRoom Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerRoom")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CustomerRoom,String)
            End If
            If (CustomerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerCity")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CustomerCity,String)
            End If
            If (CustomerCountryCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CustomerCountryCode")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CustomerCountryCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(DocumentDiscountAmount,Decimal)
            If (DocumentDiscountReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DocumentDiscountReason,String)
            End If
            If (DocumentDiscountVATCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DocumentDiscountVATCategory,String)
            End If
            If (DocumentDiscountVATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DocumentDiscountVATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DocumentDiscountVATReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DocumentDiscountVATReasonCode,String)
            End If
            If (DocumentDiscountVATReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DocumentDiscountVATReason,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(DocumentChargeAmount,Decimal)
            If (DocumentChargeReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DocumentChargeReasonCode,String)
            End If
            If (DocumentChargeReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DocumentChargeReason,String)
            End If
            If (DocumentChargeVATCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(DocumentChargeVATCategory,String)
            End If
            If (DocumentChargeVATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(DocumentChargeVATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DocumentChargeVATReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DocumentChargeVATReasonCode,String)
            End If
            If (DocumentChargeVATReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DocumentChargeVATReason,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(LineNetTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(TaxExclusiveTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(VATTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(TaxInclusiveTotal,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(PrepaidAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(PayableRoundingAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(PayableAmount,Decimal)
            If (OriginalInvoiceNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(OriginalInvoiceNumber,String)
            End If
            If (OriginalInvoiceUUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(OriginalInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (OriginalInvoiceIssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(OriginalInvoiceIssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (AdjustmentReasonCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(AdjustmentReasonCode,String)
            End If
            If (PrepaymentDocumentNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(PrepaymentDocumentNumber,String)
            End If
            If (PrepaymentInvoiceUUID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(PrepaymentInvoiceUUID.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(PrepaymentIssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentIssueTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(PrepaymentIssueTime.Value,System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentDocumentTypeCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PrepaymentDocumentTypeCode,String)
            End If
            If (PrepaymentTaxableAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PrepaymentTaxableAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(PrepaymentVATAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PrepaymentVATCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PrepaymentVATCategory,String)
            End If
            If (PrepaymentVATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(PrepaymentVATRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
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
