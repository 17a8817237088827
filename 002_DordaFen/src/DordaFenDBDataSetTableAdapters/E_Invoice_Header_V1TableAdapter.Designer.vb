Option Strict Off
Option Explicit On

Namespace Global.DordaFen.DordaFenDBDataSetTableAdapters
    
    Partial Public Class E_Invoice_Header_V1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DordaFenDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT InvoiceUUID, RevisionNo, SourceCompanyKey, SourceBranchKey, SourceDocumen"& _ 
                "tType, SourceInvoiceKey, ERP_Branch, ERP_VoucherType, ERP_Voucher, ERP_VcNumber,"& _ 
                " CreatedUtc, InvoiceNumber, IssueDate, IssueTime, SupplyDate, InvoiceTypeCode, T"& _ 
                "ransactionTypeCode, DocumentCurrencyCode, CustomizationID, ProfileID, TaxScheme,"& _ 
                " PaymentMeansCode, SupplierLegalName, SupplierVATNumber, SupplierIdentifier, Sup"& _ 
                "plierIdentifierScheme, SupplierStreet, SupplierBlock, SupplierBuilding, Supplier"& _ 
                "Room, SupplierCity, SupplierCountryCode, CustomerLegalName, CustomerVATNumber, C"& _ 
                "ustomerStreet, CustomerBlock, CustomerBuilding, CustomerRoom, CustomerCity, Cust"& _ 
                "omerCountryCode, DocumentDiscountAmount, DocumentDiscountReason, DocumentDiscoun"& _ 
                "tVATCategory, DocumentDiscountVATRate, DocumentDiscountVATReasonCode, DocumentDi"& _ 
                "scountVATReason, DocumentChargeAmount, DocumentChargeReasonCode, DocumentChargeR"& _ 
                "eason, DocumentChargeVATCategory, DocumentChargeVATRate, DocumentChargeVATReason"& _ 
                "Code, DocumentChargeVATReason, LineNetTotal, TaxExclusiveTotal, VATTotal, TaxInc"& _ 
                "lusiveTotal, PrepaidAmount, PayableRoundingAmount, PayableAmount, OriginalInvoic"& _ 
                "eNumber, OriginalInvoiceUUID, OriginalInvoiceIssueDate, AdjustmentReasonCode, Pr"& _ 
                "epaymentDocumentNumber, PrepaymentInvoiceUUID, PrepaymentIssueDate, PrepaymentIs"& _ 
                "sueTime, PrepaymentDocumentTypeCode, PrepaymentTaxableAmount, PrepaymentVATAmoun"& _ 
                "t, PrepaymentVATCategory, PrepaymentVATRate, IssueUtcOffsetMinutes, PrepaymentIs"& _ 
                "sueUtcOffsetMinutes, CustomerIdentifier, CustomerIdentifierScheme, PaymentDate, "& _ 
                "InvoicePeriodStartDate, InvoicePeriodEndDate, TaxCurrencyCode, CurrencyExchangeR"& _ 
                "ate, VATTotalBHD, TaxInclusiveTotalBHD, ThirdPartyName, ThirdPartyVATNumber, Thi"& _ 
                "rdPartyTIN, ThirdPartyIdentifierScheme, ThirdPartyStreet, ThirdPartyBlock, Third"& _ 
                "PartyBuilding, ThirdPartyRoom, ThirdPartyCity, ThirdPartyCountryCode, CustomerCa"& _ 
                "tegory FROM E_Invoice_Header_V1"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DordaFenDBDataSet.E_Invoice_Header_V1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As DordaFenDBDataSet.E_Invoice_Header_V1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DordaFenDBDataSet.E_Invoice_Header_V1DataTable = New DordaFenDBDataSet.E_Invoice_Header_V1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DordaFenDBDataSet.E_Invoice_Header_V1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DordaFenDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "E_Invoice_Header_V1")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
