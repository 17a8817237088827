Option Strict Off
Option Explicit On


Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableE_Invoice_Header_V1 As E_Invoice_Header_V1DataTable
    
    Private tableE_Invoice_Items_V1 As E_Invoice_Items_V1DataTable
    
    Private tableE_Invoice_VATBreakdown_V1 As E_Invoice_VATBreakdown_V1DataTable
    
    Private tableE_Invoice_Attempt_V1 As E_Invoice_Attempt_V1DataTable
    
    Private tableE_Invoice_Device_V1 As E_Invoice_Device_V1DataTable
    
    Private tableE_Invoice_Document_V1 As E_Invoice_Document_V1DataTable
    
    Private tableUserGroup_TBL As UserGroup_TBLDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property E_Invoice_Header_V1() As E_Invoice_Header_V1DataTable
        Get
            Return Me.tableE_Invoice_Header_V1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property E_Invoice_Items_V1() As E_Invoice_Items_V1DataTable
        Get
            Return Me.tableE_Invoice_Items_V1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property E_Invoice_VATBreakdown_V1() As E_Invoice_VATBreakdown_V1DataTable
        Get
            Return Me.tableE_Invoice_VATBreakdown_V1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property E_Invoice_Attempt_V1() As E_Invoice_Attempt_V1DataTable
        Get
            Return Me.tableE_Invoice_Attempt_V1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property E_Invoice_Device_V1() As E_Invoice_Device_V1DataTable
        Get
            Return Me.tableE_Invoice_Device_V1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property E_Invoice_Document_V1() As E_Invoice_Document_V1DataTable
        Get
            Return Me.tableE_Invoice_Document_V1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserGroup_TBL() As UserGroup_TBLDataTable
        Get
            Return Me.tableUserGroup_TBL
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class E_Invoice_Header_V1DataTable
        Inherits Global.System.Data.TypedTableBase(Of E_Invoice_Header_V1Row)
        
        Private columnInvoiceUUID As Global.System.Data.DataColumn
        
        Private columnRevisionNo As Global.System.Data.DataColumn
        
        Private columnSourceCompanyKey As Global.System.Data.DataColumn
        
        Private columnSourceBranchKey As Global.System.Data.DataColumn
        
        Private columnSourceDocumentType As Global.System.Data.DataColumn
        
        Private columnSourceInvoiceKey As Global.System.Data.DataColumn
        
        Private columnERP_Branch As Global.System.Data.DataColumn
        
        Private columnERP_VoucherType As Global.System.Data.DataColumn
        
        Private columnERP_Voucher As Global.System.Data.DataColumn
        
        Private columnERP_VcNumber As Global.System.Data.DataColumn
        
        Private columnCreatedUtc As Global.System.Data.DataColumn
        
        Private columnInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnIssueDate As Global.System.Data.DataColumn
        
        Private columnIssueTime As Global.System.Data.DataColumn
        
        Private columnSupplyDate As Global.System.Data.DataColumn
        
        Private columnInvoiceTypeCode As Global.System.Data.DataColumn
        
        Private columnTransactionTypeCode As Global.System.Data.DataColumn
        
        Private columnDocumentCurrencyCode As Global.System.Data.DataColumn
        
        Private columnCustomizationID As Global.System.Data.DataColumn
        
        Private columnProfileID As Global.System.Data.DataColumn
        
        Private columnTaxScheme As Global.System.Data.DataColumn
        
        Private columnPaymentMeansCode As Global.System.Data.DataColumn
        
        Private columnSupplierLegalName As Global.System.Data.DataColumn
        
        Private columnSupplierVATNumber As Global.System.Data.DataColumn
        
        Private columnSupplierIdentifier As Global.System.Data.DataColumn
        
        Private columnSupplierIdentifierScheme As Global.System.Data.DataColumn
        
        Private columnSupplierStreet As Global.System.Data.DataColumn
        
        Private columnSupplierBlock As Global.System.Data.DataColumn
        
        Private columnSupplierBuilding As Global.System.Data.DataColumn
        
        Private columnSupplierRoom As Global.System.Data.DataColumn
        
        Private columnSupplierCity As Global.System.Data.DataColumn
        
        Private columnSupplierCountryCode As Global.System.Data.DataColumn
        
        Private columnCustomerLegalName As Global.System.Data.DataColumn
        
        Private columnCustomerVATNumber As Global.System.Data.DataColumn
        
        Private columnCustomerStreet As Global.System.Data.DataColumn
        
        Private columnCustomerBlock As Global.System.Data.DataColumn
        
        Private columnCustomerBuilding As Global.System.Data.DataColumn
        
        Private columnCustomerRoom As Global.System.Data.DataColumn
        
        Private columnCustomerCity As Global.System.Data.DataColumn
        
        Private columnCustomerCountryCode As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountReason As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountVATCategory As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountVATRate As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountVATReasonCode As Global.System.Data.DataColumn
        
        Private columnDocumentDiscountVATReason As Global.System.Data.DataColumn
        
        Private columnDocumentChargeAmount As Global.System.Data.DataColumn
        
        Private columnDocumentChargeReasonCode As Global.System.Data.DataColumn
        
        Private columnDocumentChargeReason As Global.System.Data.DataColumn
        
        Private columnDocumentChargeVATCategory As Global.System.Data.DataColumn
        
        Private columnDocumentChargeVATRate As Global.System.Data.DataColumn
        
        Private columnDocumentChargeVATReasonCode As Global.System.Data.DataColumn
        
        Private columnDocumentChargeVATReason As Global.System.Data.DataColumn
        
        Private columnLineNetTotal As Global.System.Data.DataColumn
        
        Private columnTaxExclusiveTotal As Global.System.Data.DataColumn
        
        Private columnVATTotal As Global.System.Data.DataColumn
        
        Private columnTaxInclusiveTotal As Global.System.Data.DataColumn
        
        Private columnPrepaidAmount As Global.System.Data.DataColumn
        
        Private columnPayableRoundingAmount As Global.System.Data.DataColumn
        
        Private columnPayableAmount As Global.System.Data.DataColumn
        
        Private columnOriginalInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnOriginalInvoiceUUID As Global.System.Data.DataColumn
        
        Private columnOriginalInvoiceIssueDate As Global.System.Data.DataColumn
        
        Private columnAdjustmentReasonCode As Global.System.Data.DataColumn
        
        Private columnPrepaymentDocumentNumber As Global.System.Data.DataColumn
        
        Private columnPrepaymentInvoiceUUID As Global.System.Data.DataColumn
        
        Private columnPrepaymentIssueDate As Global.System.Data.DataColumn
        
        Private columnPrepaymentIssueTime As Global.System.Data.DataColumn
        
        Private columnPrepaymentDocumentTypeCode As Global.System.Data.DataColumn
        
        Private columnPrepaymentTaxableAmount As Global.System.Data.DataColumn
        
        Private columnPrepaymentVATAmount As Global.System.Data.DataColumn
        
        Private columnPrepaymentVATCategory As Global.System.Data.DataColumn
        
        Private columnPrepaymentVATRate As Global.System.Data.DataColumn
        
        Private columnIssueUtcOffsetMinutes As Global.System.Data.DataColumn
        
        Private columnPrepaymentIssueUtcOffsetMinutes As Global.System.Data.DataColumn
        
        Private columnCustomerIdentifier As Global.System.Data.DataColumn
        
        Private columnCustomerIdentifierScheme As Global.System.Data.DataColumn
        
        Private columnPaymentDate As Global.System.Data.DataColumn
        
        Private columnInvoicePeriodStartDate As Global.System.Data.DataColumn
        
        Private columnInvoicePeriodEndDate As Global.System.Data.DataColumn
        
        Private columnTaxCurrencyCode As Global.System.Data.DataColumn
        
        Private columnCurrencyExchangeRate As Global.System.Data.DataColumn
        
        Private columnVATTotalBHD As Global.System.Data.DataColumn
        
        Private columnTaxInclusiveTotalBHD As Global.System.Data.DataColumn
        
        Private columnThirdPartyName As Global.System.Data.DataColumn
        
        Private columnThirdPartyVATNumber As Global.System.Data.DataColumn
        
        Private columnThirdPartyTIN As Global.System.Data.DataColumn
        
        Private columnThirdPartyIdentifierScheme As Global.System.Data.DataColumn
        
        Private columnThirdPartyStreet As Global.System.Data.DataColumn
        
        Private columnThirdPartyBlock As Global.System.Data.DataColumn
        
        Private columnThirdPartyBuilding As Global.System.Data.DataColumn
        
        Private columnThirdPartyRoom As Global.System.Data.DataColumn
        
        Private columnThirdPartyCity As Global.System.Data.DataColumn
        
        Private columnThirdPartyCountryCode As Global.System.Data.DataColumn
        
        Private columnCustomerCategory As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "E_Invoice_Header_V1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As E_Invoice_Header_V1DataTable = CType(MyBase.Clone,E_Invoice_Header_V1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New E_Invoice_Header_V1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInvoiceUUID = MyBase.Columns("InvoiceUUID")
            Me.columnRevisionNo = MyBase.Columns("RevisionNo")
            Me.columnSourceCompanyKey = MyBase.Columns("SourceCompanyKey")
            Me.columnSourceBranchKey = MyBase.Columns("SourceBranchKey")
            Me.columnSourceDocumentType = MyBase.Columns("SourceDocumentType")
            Me.columnSourceInvoiceKey = MyBase.Columns("SourceInvoiceKey")
            Me.columnERP_Branch = MyBase.Columns("ERP_Branch")
            Me.columnERP_VoucherType = MyBase.Columns("ERP_VoucherType")
            Me.columnERP_Voucher = MyBase.Columns("ERP_Voucher")
            Me.columnERP_VcNumber = MyBase.Columns("ERP_VcNumber")
            Me.columnCreatedUtc = MyBase.Columns("CreatedUtc")
            Me.columnInvoiceNumber = MyBase.Columns("InvoiceNumber")
            Me.columnIssueDate = MyBase.Columns("IssueDate")
            Me.columnIssueTime = MyBase.Columns("IssueTime")
            Me.columnSupplyDate = MyBase.Columns("SupplyDate")
            Me.columnInvoiceTypeCode = MyBase.Columns("InvoiceTypeCode")
            Me.columnTransactionTypeCode = MyBase.Columns("TransactionTypeCode")
            Me.columnDocumentCurrencyCode = MyBase.Columns("DocumentCurrencyCode")
            Me.columnCustomizationID = MyBase.Columns("CustomizationID")
            Me.columnProfileID = MyBase.Columns("ProfileID")
            Me.columnTaxScheme = MyBase.Columns("TaxScheme")
            Me.columnPaymentMeansCode = MyBase.Columns("PaymentMeansCode")
            Me.columnSupplierLegalName = MyBase.Columns("SupplierLegalName")
            Me.columnSupplierVATNumber = MyBase.Columns("SupplierVATNumber")
            Me.columnSupplierIdentifier = MyBase.Columns("SupplierIdentifier")
            Me.columnSupplierIdentifierScheme = MyBase.Columns("SupplierIdentifierScheme")
            Me.columnSupplierStreet = MyBase.Columns("SupplierStreet")
            Me.columnSupplierBlock = MyBase.Columns("SupplierBlock")
            Me.columnSupplierBuilding = MyBase.Columns("SupplierBuilding")
            Me.columnSupplierRoom = MyBase.Columns("SupplierRoom")
            Me.columnSupplierCity = MyBase.Columns("SupplierCity")
            Me.columnSupplierCountryCode = MyBase.Columns("SupplierCountryCode")
            Me.columnCustomerLegalName = MyBase.Columns("CustomerLegalName")
            Me.columnCustomerVATNumber = MyBase.Columns("CustomerVATNumber")
            Me.columnCustomerStreet = MyBase.Columns("CustomerStreet")
            Me.columnCustomerBlock = MyBase.Columns("CustomerBlock")
            Me.columnCustomerBuilding = MyBase.Columns("CustomerBuilding")
            Me.columnCustomerRoom = MyBase.Columns("CustomerRoom")
            Me.columnCustomerCity = MyBase.Columns("CustomerCity")
            Me.columnCustomerCountryCode = MyBase.Columns("CustomerCountryCode")
            Me.columnDocumentDiscountAmount = MyBase.Columns("DocumentDiscountAmount")
            Me.columnDocumentDiscountReason = MyBase.Columns("DocumentDiscountReason")
            Me.columnDocumentDiscountVATCategory = MyBase.Columns("DocumentDiscountVATCategory")
            Me.columnDocumentDiscountVATRate = MyBase.Columns("DocumentDiscountVATRate")
            Me.columnDocumentDiscountVATReasonCode = MyBase.Columns("DocumentDiscountVATReasonCode")
            Me.columnDocumentDiscountVATReason = MyBase.Columns("DocumentDiscountVATReason")
            Me.columnDocumentChargeAmount = MyBase.Columns("DocumentChargeAmount")
            Me.columnDocumentChargeReasonCode = MyBase.Columns("DocumentChargeReasonCode")
            Me.columnDocumentChargeReason = MyBase.Columns("DocumentChargeReason")
            Me.columnDocumentChargeVATCategory = MyBase.Columns("DocumentChargeVATCategory")
            Me.columnDocumentChargeVATRate = MyBase.Columns("DocumentChargeVATRate")
            Me.columnDocumentChargeVATReasonCode = MyBase.Columns("DocumentChargeVATReasonCode")
            Me.columnDocumentChargeVATReason = MyBase.Columns("DocumentChargeVATReason")
            Me.columnLineNetTotal = MyBase.Columns("LineNetTotal")
            Me.columnTaxExclusiveTotal = MyBase.Columns("TaxExclusiveTotal")
            Me.columnVATTotal = MyBase.Columns("VATTotal")
            Me.columnTaxInclusiveTotal = MyBase.Columns("TaxInclusiveTotal")
            Me.columnPrepaidAmount = MyBase.Columns("PrepaidAmount")
            Me.columnPayableRoundingAmount = MyBase.Columns("PayableRoundingAmount")
            Me.columnPayableAmount = MyBase.Columns("PayableAmount")
            Me.columnOriginalInvoiceNumber = MyBase.Columns("OriginalInvoiceNumber")
            Me.columnOriginalInvoiceUUID = MyBase.Columns("OriginalInvoiceUUID")
            Me.columnOriginalInvoiceIssueDate = MyBase.Columns("OriginalInvoiceIssueDate")
            Me.columnAdjustmentReasonCode = MyBase.Columns("AdjustmentReasonCode")
            Me.columnPrepaymentDocumentNumber = MyBase.Columns("PrepaymentDocumentNumber")
            Me.columnPrepaymentInvoiceUUID = MyBase.Columns("PrepaymentInvoiceUUID")
            Me.columnPrepaymentIssueDate = MyBase.Columns("PrepaymentIssueDate")
            Me.columnPrepaymentIssueTime = MyBase.Columns("PrepaymentIssueTime")
            Me.columnPrepaymentDocumentTypeCode = MyBase.Columns("PrepaymentDocumentTypeCode")
            Me.columnPrepaymentTaxableAmount = MyBase.Columns("PrepaymentTaxableAmount")
            Me.columnPrepaymentVATAmount = MyBase.Columns("PrepaymentVATAmount")
            Me.columnPrepaymentVATCategory = MyBase.Columns("PrepaymentVATCategory")
            Me.columnPrepaymentVATRate = MyBase.Columns("PrepaymentVATRate")
            Me.columnIssueUtcOffsetMinutes = MyBase.Columns("IssueUtcOffsetMinutes")
            Me.columnPrepaymentIssueUtcOffsetMinutes = MyBase.Columns("PrepaymentIssueUtcOffsetMinutes")
            Me.columnCustomerIdentifier = MyBase.Columns("CustomerIdentifier")
            Me.columnCustomerIdentifierScheme = MyBase.Columns("CustomerIdentifierScheme")
            Me.columnPaymentDate = MyBase.Columns("PaymentDate")
            Me.columnInvoicePeriodStartDate = MyBase.Columns("InvoicePeriodStartDate")
            Me.columnInvoicePeriodEndDate = MyBase.Columns("InvoicePeriodEndDate")
            Me.columnTaxCurrencyCode = MyBase.Columns("TaxCurrencyCode")
            Me.columnCurrencyExchangeRate = MyBase.Columns("CurrencyExchangeRate")
            Me.columnVATTotalBHD = MyBase.Columns("VATTotalBHD")
            Me.columnTaxInclusiveTotalBHD = MyBase.Columns("TaxInclusiveTotalBHD")
            Me.columnThirdPartyName = MyBase.Columns("ThirdPartyName")
            Me.columnThirdPartyVATNumber = MyBase.Columns("ThirdPartyVATNumber")
            Me.columnThirdPartyTIN = MyBase.Columns("ThirdPartyTIN")
            Me.columnThirdPartyIdentifierScheme = MyBase.Columns("ThirdPartyIdentifierScheme")
            Me.columnThirdPartyStreet = MyBase.Columns("ThirdPartyStreet")
            Me.columnThirdPartyBlock = MyBase.Columns("ThirdPartyBlock")
            Me.columnThirdPartyBuilding = MyBase.Columns("ThirdPartyBuilding")
            Me.columnThirdPartyRoom = MyBase.Columns("ThirdPartyRoom")
            Me.columnThirdPartyCity = MyBase.Columns("ThirdPartyCity")
            Me.columnThirdPartyCountryCode = MyBase.Columns("ThirdPartyCountryCode")
            Me.columnCustomerCategory = MyBase.Columns("CustomerCategory")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInvoiceUUID = New Global.System.Data.DataColumn("InvoiceUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceUUID)
            Me.columnRevisionNo = New Global.System.Data.DataColumn("RevisionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionNo)
            Me.columnSourceCompanyKey = New Global.System.Data.DataColumn("SourceCompanyKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceCompanyKey)
            Me.columnSourceBranchKey = New Global.System.Data.DataColumn("SourceBranchKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBranchKey)
            Me.columnSourceDocumentType = New Global.System.Data.DataColumn("SourceDocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceDocumentType)
            Me.columnSourceInvoiceKey = New Global.System.Data.DataColumn("SourceInvoiceKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceInvoiceKey)
            Me.columnERP_Branch = New Global.System.Data.DataColumn("ERP_Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_Branch)
            Me.columnERP_VoucherType = New Global.System.Data.DataColumn("ERP_VoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_VoucherType)
            Me.columnERP_Voucher = New Global.System.Data.DataColumn("ERP_Voucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_Voucher)
            Me.columnERP_VcNumber = New Global.System.Data.DataColumn("ERP_VcNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_VcNumber)
            Me.columnCreatedUtc = New Global.System.Data.DataColumn("CreatedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedUtc)
            Me.columnInvoiceNumber = New Global.System.Data.DataColumn("InvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNumber)
            Me.columnIssueDate = New Global.System.Data.DataColumn("IssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueDate)
            Me.columnIssueTime = New Global.System.Data.DataColumn("IssueTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTime)
            Me.columnSupplyDate = New Global.System.Data.DataColumn("SupplyDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplyDate)
            Me.columnInvoiceTypeCode = New Global.System.Data.DataColumn("InvoiceTypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTypeCode)
            Me.columnTransactionTypeCode = New Global.System.Data.DataColumn("TransactionTypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionTypeCode)
            Me.columnDocumentCurrencyCode = New Global.System.Data.DataColumn("DocumentCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentCurrencyCode)
            Me.columnCustomizationID = New Global.System.Data.DataColumn("CustomizationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomizationID)
            Me.columnProfileID = New Global.System.Data.DataColumn("ProfileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileID)
            Me.columnTaxScheme = New Global.System.Data.DataColumn("TaxScheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxScheme)
            Me.columnPaymentMeansCode = New Global.System.Data.DataColumn("PaymentMeansCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMeansCode)
            Me.columnSupplierLegalName = New Global.System.Data.DataColumn("SupplierLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierLegalName)
            Me.columnSupplierVATNumber = New Global.System.Data.DataColumn("SupplierVATNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierVATNumber)
            Me.columnSupplierIdentifier = New Global.System.Data.DataColumn("SupplierIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierIdentifier)
            Me.columnSupplierIdentifierScheme = New Global.System.Data.DataColumn("SupplierIdentifierScheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierIdentifierScheme)
            Me.columnSupplierStreet = New Global.System.Data.DataColumn("SupplierStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierStreet)
            Me.columnSupplierBlock = New Global.System.Data.DataColumn("SupplierBlock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierBlock)
            Me.columnSupplierBuilding = New Global.System.Data.DataColumn("SupplierBuilding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierBuilding)
            Me.columnSupplierRoom = New Global.System.Data.DataColumn("SupplierRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierRoom)
            Me.columnSupplierCity = New Global.System.Data.DataColumn("SupplierCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierCity)
            Me.columnSupplierCountryCode = New Global.System.Data.DataColumn("SupplierCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierCountryCode)
            Me.columnCustomerLegalName = New Global.System.Data.DataColumn("CustomerLegalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerLegalName)
            Me.columnCustomerVATNumber = New Global.System.Data.DataColumn("CustomerVATNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerVATNumber)
            Me.columnCustomerStreet = New Global.System.Data.DataColumn("CustomerStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerStreet)
            Me.columnCustomerBlock = New Global.System.Data.DataColumn("CustomerBlock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerBlock)
            Me.columnCustomerBuilding = New Global.System.Data.DataColumn("CustomerBuilding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerBuilding)
            Me.columnCustomerRoom = New Global.System.Data.DataColumn("CustomerRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerRoom)
            Me.columnCustomerCity = New Global.System.Data.DataColumn("CustomerCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCity)
            Me.columnCustomerCountryCode = New Global.System.Data.DataColumn("CustomerCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCountryCode)
            Me.columnDocumentDiscountAmount = New Global.System.Data.DataColumn("DocumentDiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountAmount)
            Me.columnDocumentDiscountReason = New Global.System.Data.DataColumn("DocumentDiscountReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountReason)
            Me.columnDocumentDiscountVATCategory = New Global.System.Data.DataColumn("DocumentDiscountVATCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountVATCategory)
            Me.columnDocumentDiscountVATRate = New Global.System.Data.DataColumn("DocumentDiscountVATRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountVATRate)
            Me.columnDocumentDiscountVATReasonCode = New Global.System.Data.DataColumn("DocumentDiscountVATReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountVATReasonCode)
            Me.columnDocumentDiscountVATReason = New Global.System.Data.DataColumn("DocumentDiscountVATReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentDiscountVATReason)
            Me.columnDocumentChargeAmount = New Global.System.Data.DataColumn("DocumentChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeAmount)
            Me.columnDocumentChargeReasonCode = New Global.System.Data.DataColumn("DocumentChargeReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeReasonCode)
            Me.columnDocumentChargeReason = New Global.System.Data.DataColumn("DocumentChargeReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeReason)
            Me.columnDocumentChargeVATCategory = New Global.System.Data.DataColumn("DocumentChargeVATCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeVATCategory)
            Me.columnDocumentChargeVATRate = New Global.System.Data.DataColumn("DocumentChargeVATRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeVATRate)
            Me.columnDocumentChargeVATReasonCode = New Global.System.Data.DataColumn("DocumentChargeVATReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeVATReasonCode)
            Me.columnDocumentChargeVATReason = New Global.System.Data.DataColumn("DocumentChargeVATReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentChargeVATReason)
            Me.columnLineNetTotal = New Global.System.Data.DataColumn("LineNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNetTotal)
            Me.columnTaxExclusiveTotal = New Global.System.Data.DataColumn("TaxExclusiveTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExclusiveTotal)
            Me.columnVATTotal = New Global.System.Data.DataColumn("VATTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATTotal)
            Me.columnTaxInclusiveTotal = New Global.System.Data.DataColumn("TaxInclusiveTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInclusiveTotal)
            Me.columnPrepaidAmount = New Global.System.Data.DataColumn("PrepaidAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaidAmount)
            Me.columnPayableRoundingAmount = New Global.System.Data.DataColumn("PayableRoundingAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayableRoundingAmount)
            Me.columnPayableAmount = New Global.System.Data.DataColumn("PayableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayableAmount)
            Me.columnOriginalInvoiceNumber = New Global.System.Data.DataColumn("OriginalInvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalInvoiceNumber)
            Me.columnOriginalInvoiceUUID = New Global.System.Data.DataColumn("OriginalInvoiceUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalInvoiceUUID)
            Me.columnOriginalInvoiceIssueDate = New Global.System.Data.DataColumn("OriginalInvoiceIssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalInvoiceIssueDate)
            Me.columnAdjustmentReasonCode = New Global.System.Data.DataColumn("AdjustmentReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustmentReasonCode)
            Me.columnPrepaymentDocumentNumber = New Global.System.Data.DataColumn("PrepaymentDocumentNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentDocumentNumber)
            Me.columnPrepaymentInvoiceUUID = New Global.System.Data.DataColumn("PrepaymentInvoiceUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentInvoiceUUID)
            Me.columnPrepaymentIssueDate = New Global.System.Data.DataColumn("PrepaymentIssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentIssueDate)
            Me.columnPrepaymentIssueTime = New Global.System.Data.DataColumn("PrepaymentIssueTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentIssueTime)
            Me.columnPrepaymentDocumentTypeCode = New Global.System.Data.DataColumn("PrepaymentDocumentTypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentDocumentTypeCode)
            Me.columnPrepaymentTaxableAmount = New Global.System.Data.DataColumn("PrepaymentTaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentTaxableAmount)
            Me.columnPrepaymentVATAmount = New Global.System.Data.DataColumn("PrepaymentVATAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentVATAmount)
            Me.columnPrepaymentVATCategory = New Global.System.Data.DataColumn("PrepaymentVATCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentVATCategory)
            Me.columnPrepaymentVATRate = New Global.System.Data.DataColumn("PrepaymentVATRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentVATRate)
            Me.columnIssueUtcOffsetMinutes = New Global.System.Data.DataColumn("IssueUtcOffsetMinutes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueUtcOffsetMinutes)
            Me.columnPrepaymentIssueUtcOffsetMinutes = New Global.System.Data.DataColumn("PrepaymentIssueUtcOffsetMinutes", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrepaymentIssueUtcOffsetMinutes)
            Me.columnCustomerIdentifier = New Global.System.Data.DataColumn("CustomerIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerIdentifier)
            Me.columnCustomerIdentifierScheme = New Global.System.Data.DataColumn("CustomerIdentifierScheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerIdentifierScheme)
            Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentDate)
            Me.columnInvoicePeriodStartDate = New Global.System.Data.DataColumn("InvoicePeriodStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicePeriodStartDate)
            Me.columnInvoicePeriodEndDate = New Global.System.Data.DataColumn("InvoicePeriodEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicePeriodEndDate)
            Me.columnTaxCurrencyCode = New Global.System.Data.DataColumn("TaxCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCurrencyCode)
            Me.columnCurrencyExchangeRate = New Global.System.Data.DataColumn("CurrencyExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyExchangeRate)
            Me.columnVATTotalBHD = New Global.System.Data.DataColumn("VATTotalBHD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATTotalBHD)
            Me.columnTaxInclusiveTotalBHD = New Global.System.Data.DataColumn("TaxInclusiveTotalBHD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInclusiveTotalBHD)
            Me.columnThirdPartyName = New Global.System.Data.DataColumn("ThirdPartyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyName)
            Me.columnThirdPartyVATNumber = New Global.System.Data.DataColumn("ThirdPartyVATNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyVATNumber)
            Me.columnThirdPartyTIN = New Global.System.Data.DataColumn("ThirdPartyTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyTIN)
            Me.columnThirdPartyIdentifierScheme = New Global.System.Data.DataColumn("ThirdPartyIdentifierScheme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyIdentifierScheme)
            Me.columnThirdPartyStreet = New Global.System.Data.DataColumn("ThirdPartyStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyStreet)
            Me.columnThirdPartyBlock = New Global.System.Data.DataColumn("ThirdPartyBlock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyBlock)
            Me.columnThirdPartyBuilding = New Global.System.Data.DataColumn("ThirdPartyBuilding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyBuilding)
            Me.columnThirdPartyRoom = New Global.System.Data.DataColumn("ThirdPartyRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyRoom)
            Me.columnThirdPartyCity = New Global.System.Data.DataColumn("ThirdPartyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyCity)
            Me.columnThirdPartyCountryCode = New Global.System.Data.DataColumn("ThirdPartyCountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThirdPartyCountryCode)
            Me.columnCustomerCategory = New Global.System.Data.DataColumn("CustomerCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCategory)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceUUID, Me.columnRevisionNo}, true))
            Me.columnInvoiceUUID.AllowDBNull = false
            Me.columnRevisionNo.AllowDBNull = false
            Me.columnSourceCompanyKey.AllowDBNull = false
            Me.columnSourceBranchKey.AllowDBNull = false
            Me.columnSourceDocumentType.AllowDBNull = false
            Me.columnSourceInvoiceKey.AllowDBNull = false
            Me.columnERP_Branch.AllowDBNull = false
            Me.columnERP_VoucherType.AllowDBNull = false
            Me.columnERP_Voucher.AllowDBNull = false
            Me.columnERP_VcNumber.AllowDBNull = false
            Me.columnCreatedUtc.AllowDBNull = false
            Me.columnInvoiceNumber.AllowDBNull = false
            Me.columnIssueDate.AllowDBNull = false
            Me.columnIssueTime.AllowDBNull = false
            Me.columnInvoiceTypeCode.AllowDBNull = false
            Me.columnTransactionTypeCode.AllowDBNull = false
            Me.columnDocumentCurrencyCode.AllowDBNull = false
            Me.columnCustomizationID.AllowDBNull = false
            Me.columnProfileID.AllowDBNull = false
            Me.columnTaxScheme.AllowDBNull = false
            Me.columnSupplierLegalName.AllowDBNull = false
            Me.columnSupplierIdentifier.AllowDBNull = false
            Me.columnSupplierIdentifierScheme.AllowDBNull = false
            Me.columnSupplierStreet.AllowDBNull = false
            Me.columnSupplierBlock.AllowDBNull = false
            Me.columnSupplierBuilding.AllowDBNull = false
            Me.columnSupplierRoom.AllowDBNull = false
            Me.columnSupplierCity.AllowDBNull = false
            Me.columnSupplierCountryCode.AllowDBNull = false
            Me.columnDocumentDiscountAmount.AllowDBNull = false
            Me.columnDocumentChargeAmount.AllowDBNull = false
            Me.columnLineNetTotal.AllowDBNull = false
            Me.columnTaxExclusiveTotal.AllowDBNull = false
            Me.columnVATTotal.AllowDBNull = false
            Me.columnTaxInclusiveTotal.AllowDBNull = false
            Me.columnPrepaidAmount.AllowDBNull = false
            Me.columnPayableRoundingAmount.AllowDBNull = false
            Me.columnPayableAmount.AllowDBNull = false
            Me.columnIssueUtcOffsetMinutes.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New E_Invoice_Header_V1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(E_Invoice_Header_V1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class E_Invoice_Header_V1Row
        Inherits Global.System.Data.DataRow
        
        Private tableE_Invoice_Header_V1 As E_Invoice_Header_V1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableE_Invoice_Header_V1 = CType(Me.Table,E_Invoice_Header_V1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class E_Invoice_Items_V1DataTable
        Inherits Global.System.Data.TypedTableBase(Of E_Invoice_Items_V1Row)
        
        Private columnInvoiceUUID As Global.System.Data.DataColumn
        
        Private columnRevisionNo As Global.System.Data.DataColumn
        
        Private columnERP_Branch As Global.System.Data.DataColumn
        
        Private columnERP_VoucherType As Global.System.Data.DataColumn
        
        Private columnERP_Voucher As Global.System.Data.DataColumn
        
        Private columnERP_VcNumber As Global.System.Data.DataColumn
        
        Private columnSourceLineUUID As Global.System.Data.DataColumn
        
        Private columnLineID As Global.System.Data.DataColumn
        
        Private columnLineNumber As Global.System.Data.DataColumn
        
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnUnitCode As Global.System.Data.DataColumn
        
        Private columnUnitPrice As Global.System.Data.DataColumn
        
        Private columnDiscountAmount As Global.System.Data.DataColumn
        
        Private columnDiscountReason As Global.System.Data.DataColumn
        
        Private columnChargeAmount As Global.System.Data.DataColumn
        
        Private columnChargeReasonCode As Global.System.Data.DataColumn
        
        Private columnChargeReason As Global.System.Data.DataColumn
        
        Private columnVATCategory As Global.System.Data.DataColumn
        
        Private columnVATRate As Global.System.Data.DataColumn
        
        Private columnTaxExemptionReasonCode As Global.System.Data.DataColumn
        
        Private columnTaxExemptionReason As Global.System.Data.DataColumn
        
        Private columnNetAmount As Global.System.Data.DataColumn
        
        Private columnVATAmount As Global.System.Data.DataColumn
        
        Private columnGrossAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "E_Invoice_Items_V1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As E_Invoice_Items_V1DataTable = CType(MyBase.Clone,E_Invoice_Items_V1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New E_Invoice_Items_V1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInvoiceUUID = MyBase.Columns("InvoiceUUID")
            Me.columnRevisionNo = MyBase.Columns("RevisionNo")
            Me.columnERP_Branch = MyBase.Columns("ERP_Branch")
            Me.columnERP_VoucherType = MyBase.Columns("ERP_VoucherType")
            Me.columnERP_Voucher = MyBase.Columns("ERP_Voucher")
            Me.columnERP_VcNumber = MyBase.Columns("ERP_VcNumber")
            Me.columnSourceLineUUID = MyBase.Columns("SourceLineUUID")
            Me.columnLineID = MyBase.Columns("LineID")
            Me.columnLineNumber = MyBase.Columns("LineNumber")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnUnitCode = MyBase.Columns("UnitCode")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
            Me.columnDiscountReason = MyBase.Columns("DiscountReason")
            Me.columnChargeAmount = MyBase.Columns("ChargeAmount")
            Me.columnChargeReasonCode = MyBase.Columns("ChargeReasonCode")
            Me.columnChargeReason = MyBase.Columns("ChargeReason")
            Me.columnVATCategory = MyBase.Columns("VATCategory")
            Me.columnVATRate = MyBase.Columns("VATRate")
            Me.columnTaxExemptionReasonCode = MyBase.Columns("TaxExemptionReasonCode")
            Me.columnTaxExemptionReason = MyBase.Columns("TaxExemptionReason")
            Me.columnNetAmount = MyBase.Columns("NetAmount")
            Me.columnVATAmount = MyBase.Columns("VATAmount")
            Me.columnGrossAmount = MyBase.Columns("GrossAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInvoiceUUID = New Global.System.Data.DataColumn("InvoiceUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceUUID)
            Me.columnRevisionNo = New Global.System.Data.DataColumn("RevisionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionNo)
            Me.columnERP_Branch = New Global.System.Data.DataColumn("ERP_Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_Branch)
            Me.columnERP_VoucherType = New Global.System.Data.DataColumn("ERP_VoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_VoucherType)
            Me.columnERP_Voucher = New Global.System.Data.DataColumn("ERP_Voucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_Voucher)
            Me.columnERP_VcNumber = New Global.System.Data.DataColumn("ERP_VcNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERP_VcNumber)
            Me.columnSourceLineUUID = New Global.System.Data.DataColumn("SourceLineUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceLineUUID)
            Me.columnLineID = New Global.System.Data.DataColumn("LineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineID)
            Me.columnLineNumber = New Global.System.Data.DataColumn("LineNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNumber)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnUnitCode = New Global.System.Data.DataColumn("UnitCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCode)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmount)
            Me.columnDiscountReason = New Global.System.Data.DataColumn("DiscountReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountReason)
            Me.columnChargeAmount = New Global.System.Data.DataColumn("ChargeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeAmount)
            Me.columnChargeReasonCode = New Global.System.Data.DataColumn("ChargeReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeReasonCode)
            Me.columnChargeReason = New Global.System.Data.DataColumn("ChargeReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeReason)
            Me.columnVATCategory = New Global.System.Data.DataColumn("VATCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATCategory)
            Me.columnVATRate = New Global.System.Data.DataColumn("VATRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATRate)
            Me.columnTaxExemptionReasonCode = New Global.System.Data.DataColumn("TaxExemptionReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExemptionReasonCode)
            Me.columnTaxExemptionReason = New Global.System.Data.DataColumn("TaxExemptionReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExemptionReason)
            Me.columnNetAmount = New Global.System.Data.DataColumn("NetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetAmount)
            Me.columnVATAmount = New Global.System.Data.DataColumn("VATAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATAmount)
            Me.columnGrossAmount = New Global.System.Data.DataColumn("GrossAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceUUID, Me.columnLineID, Me.columnRevisionNo}, true))
            Me.columnInvoiceUUID.AllowDBNull = false
            Me.columnRevisionNo.AllowDBNull = false
            Me.columnERP_Branch.AllowDBNull = false
            Me.columnERP_VoucherType.AllowDBNull = false
            Me.columnERP_Voucher.AllowDBNull = false
            Me.columnERP_VcNumber.AllowDBNull = false
            Me.columnLineID.AllowDBNull = false
            Me.columnLineNumber.AllowDBNull = false
            Me.columnItemName.AllowDBNull = false
            Me.columnQuantity.AllowDBNull = false
            Me.columnUnitCode.AllowDBNull = false
            Me.columnUnitPrice.AllowDBNull = false
            Me.columnDiscountAmount.AllowDBNull = false
            Me.columnChargeAmount.AllowDBNull = false
            Me.columnVATCategory.AllowDBNull = false
            Me.columnNetAmount.AllowDBNull = false
            Me.columnVATAmount.AllowDBNull = false
            Me.columnGrossAmount.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New E_Invoice_Items_V1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(E_Invoice_Items_V1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class E_Invoice_Items_V1Row
        Inherits Global.System.Data.DataRow
        
        Private tableE_Invoice_Items_V1 As E_Invoice_Items_V1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableE_Invoice_Items_V1 = CType(Me.Table,E_Invoice_Items_V1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class E_Invoice_VATBreakdown_V1DataTable
        Inherits Global.System.Data.TypedTableBase(Of E_Invoice_VATBreakdown_V1Row)
        
        Private columnVATBreakdownID As Global.System.Data.DataColumn
        
        Private columnInvoiceUUID As Global.System.Data.DataColumn
        
        Private columnRevisionNo As Global.System.Data.DataColumn
        
        Private columnVATCategory As Global.System.Data.DataColumn
        
        Private columnVATRate As Global.System.Data.DataColumn
        
        Private columnTaxableAmount As Global.System.Data.DataColumn
        
        Private columnVATAmount As Global.System.Data.DataColumn
        
        Private columnTaxExemptionReasonCode As Global.System.Data.DataColumn
        
        Private columnTaxExemptionReason As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "E_Invoice_VATBreakdown_V1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As E_Invoice_VATBreakdown_V1DataTable = CType(MyBase.Clone,E_Invoice_VATBreakdown_V1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New E_Invoice_VATBreakdown_V1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVATBreakdownID = MyBase.Columns("VATBreakdownID")
            Me.columnInvoiceUUID = MyBase.Columns("InvoiceUUID")
            Me.columnRevisionNo = MyBase.Columns("RevisionNo")
            Me.columnVATCategory = MyBase.Columns("VATCategory")
            Me.columnVATRate = MyBase.Columns("VATRate")
            Me.columnTaxableAmount = MyBase.Columns("TaxableAmount")
            Me.columnVATAmount = MyBase.Columns("VATAmount")
            Me.columnTaxExemptionReasonCode = MyBase.Columns("TaxExemptionReasonCode")
            Me.columnTaxExemptionReason = MyBase.Columns("TaxExemptionReason")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVATBreakdownID = New Global.System.Data.DataColumn("VATBreakdownID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATBreakdownID)
            Me.columnInvoiceUUID = New Global.System.Data.DataColumn("InvoiceUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceUUID)
            Me.columnRevisionNo = New Global.System.Data.DataColumn("RevisionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionNo)
            Me.columnVATCategory = New Global.System.Data.DataColumn("VATCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATCategory)
            Me.columnVATRate = New Global.System.Data.DataColumn("VATRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATRate)
            Me.columnTaxableAmount = New Global.System.Data.DataColumn("TaxableAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableAmount)
            Me.columnVATAmount = New Global.System.Data.DataColumn("VATAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATAmount)
            Me.columnTaxExemptionReasonCode = New Global.System.Data.DataColumn("TaxExemptionReasonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExemptionReasonCode)
            Me.columnTaxExemptionReason = New Global.System.Data.DataColumn("TaxExemptionReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExemptionReason)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVATBreakdownID}, true))
            Me.columnVATBreakdownID.AutoIncrement = true
            Me.columnVATBreakdownID.AutoIncrementSeed = -1
            Me.columnVATBreakdownID.AutoIncrementStep = -1
            Me.columnVATBreakdownID.AllowDBNull = false
            Me.columnVATBreakdownID.ReadOnly = true
            Me.columnVATBreakdownID.Unique = true
            Me.columnInvoiceUUID.AllowDBNull = false
            Me.columnRevisionNo.AllowDBNull = false
            Me.columnVATCategory.AllowDBNull = false
            Me.columnTaxableAmount.AllowDBNull = false
            Me.columnVATAmount.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New E_Invoice_VATBreakdown_V1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(E_Invoice_VATBreakdown_V1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class E_Invoice_VATBreakdown_V1Row
        Inherits Global.System.Data.DataRow
        
        Private tableE_Invoice_VATBreakdown_V1 As E_Invoice_VATBreakdown_V1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableE_Invoice_VATBreakdown_V1 = CType(Me.Table,E_Invoice_VATBreakdown_V1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class E_Invoice_Attempt_V1DataTable
        Inherits Global.System.Data.TypedTableBase(Of E_Invoice_Attempt_V1Row)
        
        Private columnAttemptID As Global.System.Data.DataColumn
        
        Private columnDocumentID As Global.System.Data.DataColumn
        
        Private columnDeviceID As Global.System.Data.DataColumn
        
        Private columnOperation As Global.System.Data.DataColumn
        
        Private columnStartedUtc As Global.System.Data.DataColumn
        
        Private columnFinishedUtc As Global.System.Data.DataColumn
        
        Private columnHttpStatus As Global.System.Data.DataColumn
        
        Private columnResponseBody As Global.System.Data.DataColumn
        
        Private columnResponseSHA256 As Global.System.Data.DataColumn
        
        Private columnOutcome As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "E_Invoice_Attempt_V1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As E_Invoice_Attempt_V1DataTable = CType(MyBase.Clone,E_Invoice_Attempt_V1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New E_Invoice_Attempt_V1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAttemptID = MyBase.Columns("AttemptID")
            Me.columnDocumentID = MyBase.Columns("DocumentID")
            Me.columnDeviceID = MyBase.Columns("DeviceID")
            Me.columnOperation = MyBase.Columns("Operation")
            Me.columnStartedUtc = MyBase.Columns("StartedUtc")
            Me.columnFinishedUtc = MyBase.Columns("FinishedUtc")
            Me.columnHttpStatus = MyBase.Columns("HttpStatus")
            Me.columnResponseBody = MyBase.Columns("ResponseBody")
            Me.columnResponseSHA256 = MyBase.Columns("ResponseSHA256")
            Me.columnOutcome = MyBase.Columns("Outcome")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAttemptID = New Global.System.Data.DataColumn("AttemptID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttemptID)
            Me.columnDocumentID = New Global.System.Data.DataColumn("DocumentID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentID)
            Me.columnDeviceID = New Global.System.Data.DataColumn("DeviceID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeviceID)
            Me.columnOperation = New Global.System.Data.DataColumn("Operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperation)
            Me.columnStartedUtc = New Global.System.Data.DataColumn("StartedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartedUtc)
            Me.columnFinishedUtc = New Global.System.Data.DataColumn("FinishedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinishedUtc)
            Me.columnHttpStatus = New Global.System.Data.DataColumn("HttpStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHttpStatus)
            Me.columnResponseBody = New Global.System.Data.DataColumn("ResponseBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponseBody)
            Me.columnResponseSHA256 = New Global.System.Data.DataColumn("ResponseSHA256", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponseSHA256)
            Me.columnOutcome = New Global.System.Data.DataColumn("Outcome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutcome)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttemptID}, true))
            Me.columnAttemptID.AllowDBNull = false
            Me.columnAttemptID.Unique = true
            Me.columnDocumentID.AllowDBNull = false
            Me.columnDeviceID.AllowDBNull = false
            Me.columnOperation.AllowDBNull = false
            Me.columnStartedUtc.AllowDBNull = false
            Me.columnOutcome.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New E_Invoice_Attempt_V1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(E_Invoice_Attempt_V1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class E_Invoice_Attempt_V1Row
        Inherits Global.System.Data.DataRow
        
        Private tableE_Invoice_Attempt_V1 As E_Invoice_Attempt_V1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableE_Invoice_Attempt_V1 = CType(Me.Table,E_Invoice_Attempt_V1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class E_Invoice_Device_V1DataTable
        Inherits Global.System.Data.TypedTableBase(Of E_Invoice_Device_V1Row)
        
        Private columnDeviceID As Global.System.Data.DataColumn
        
        Private columnCompanyKey As Global.System.Data.DataColumn
        
        Private columnBranchKey As Global.System.Data.DataColumn
        
        Private columnDeviceName As Global.System.Data.DataColumn
        
        Private columnEnvironment As Global.System.Data.DataColumn
        
        Private columnSupplierVATNumber As Global.System.Data.DataColumn
        
        Private columnCredentialKind As Global.System.Data.DataColumn
        
        Private columnProtectedCredentials As Global.System.Data.DataColumn
        
        Private columnCredentialOwner As Global.System.Data.DataColumn
        
        Private columnUpdatedUtc As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "E_Invoice_Device_V1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As E_Invoice_Device_V1DataTable = CType(MyBase.Clone,E_Invoice_Device_V1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New E_Invoice_Device_V1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDeviceID = MyBase.Columns("DeviceID")
            Me.columnCompanyKey = MyBase.Columns("CompanyKey")
            Me.columnBranchKey = MyBase.Columns("BranchKey")
            Me.columnDeviceName = MyBase.Columns("DeviceName")
            Me.columnEnvironment = MyBase.Columns("Environment")
            Me.columnSupplierVATNumber = MyBase.Columns("SupplierVATNumber")
            Me.columnCredentialKind = MyBase.Columns("CredentialKind")
            Me.columnProtectedCredentials = MyBase.Columns("ProtectedCredentials")
            Me.columnCredentialOwner = MyBase.Columns("CredentialOwner")
            Me.columnUpdatedUtc = MyBase.Columns("UpdatedUtc")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDeviceID = New Global.System.Data.DataColumn("DeviceID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeviceID)
            Me.columnCompanyKey = New Global.System.Data.DataColumn("CompanyKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyKey)
            Me.columnBranchKey = New Global.System.Data.DataColumn("BranchKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchKey)
            Me.columnDeviceName = New Global.System.Data.DataColumn("DeviceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeviceName)
            Me.columnEnvironment = New Global.System.Data.DataColumn("Environment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvironment)
            Me.columnSupplierVATNumber = New Global.System.Data.DataColumn("SupplierVATNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierVATNumber)
            Me.columnCredentialKind = New Global.System.Data.DataColumn("CredentialKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredentialKind)
            Me.columnProtectedCredentials = New Global.System.Data.DataColumn("ProtectedCredentials", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtectedCredentials)
            Me.columnCredentialOwner = New Global.System.Data.DataColumn("CredentialOwner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredentialOwner)
            Me.columnUpdatedUtc = New Global.System.Data.DataColumn("UpdatedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedUtc)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDeviceID}, true))
            Me.columnDeviceID.AllowDBNull = false
            Me.columnDeviceID.Unique = true
            Me.columnCompanyKey.AllowDBNull = false
            Me.columnBranchKey.AllowDBNull = false
            Me.columnDeviceName.AllowDBNull = false
            Me.columnEnvironment.AllowDBNull = false
            Me.columnSupplierVATNumber.AllowDBNull = false
            Me.columnCredentialKind.AllowDBNull = false
            Me.columnProtectedCredentials.AllowDBNull = false
            Me.columnCredentialOwner.AllowDBNull = false
            Me.columnUpdatedUtc.AllowDBNull = false
            Me.columnRowVersion.AllowDBNull = false
            Me.columnRowVersion.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New E_Invoice_Device_V1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(E_Invoice_Device_V1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class E_Invoice_Device_V1Row
        Inherits Global.System.Data.DataRow
        
        Private tableE_Invoice_Device_V1 As E_Invoice_Device_V1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableE_Invoice_Device_V1 = CType(Me.Table,E_Invoice_Device_V1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class E_Invoice_Document_V1DataTable
        Inherits Global.System.Data.TypedTableBase(Of E_Invoice_Document_V1Row)
        
        Private columnDocumentID As Global.System.Data.DataColumn
        
        Private columnInvoiceUUID As Global.System.Data.DataColumn
        
        Private columnRevisionNo As Global.System.Data.DataColumn
        
        Private columnEnvironment As Global.System.Data.DataColumn
        
        Private columnCustomerCategory As Global.System.Data.DataColumn
        
        Private columnDeviceID As Global.System.Data.DataColumn
        
        Private columnXmlBytes As Global.System.Data.DataColumn
        
        Private columnFileSHA256 As Global.System.Data.DataColumn
        
        Private columnInvoiceHash As Global.System.Data.DataColumn
        
        Private columnApiRequest As Global.System.Data.DataColumn
        
        Private columnValidationReport As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnCreatedUtc As Global.System.Data.DataColumn
        
        Private columnSubmittedUtc As Global.System.Data.DataColumn
        
        Private columnCompletedUtc As Global.System.Data.DataColumn
        
        Private columnReturnedXml As Global.System.Data.DataColumn
        
        Private columnReturnedSHA256 As Global.System.Data.DataColumn
        
        Private columnQRCode As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "E_Invoice_Document_V1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As E_Invoice_Document_V1DataTable = CType(MyBase.Clone,E_Invoice_Document_V1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New E_Invoice_Document_V1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocumentID = MyBase.Columns("DocumentID")
            Me.columnInvoiceUUID = MyBase.Columns("InvoiceUUID")
            Me.columnRevisionNo = MyBase.Columns("RevisionNo")
            Me.columnEnvironment = MyBase.Columns("Environment")
            Me.columnCustomerCategory = MyBase.Columns("CustomerCategory")
            Me.columnDeviceID = MyBase.Columns("DeviceID")
            Me.columnXmlBytes = MyBase.Columns("XmlBytes")
            Me.columnFileSHA256 = MyBase.Columns("FileSHA256")
            Me.columnInvoiceHash = MyBase.Columns("InvoiceHash")
            Me.columnApiRequest = MyBase.Columns("ApiRequest")
            Me.columnValidationReport = MyBase.Columns("ValidationReport")
            Me.columnState = MyBase.Columns("State")
            Me.columnCreatedUtc = MyBase.Columns("CreatedUtc")
            Me.columnSubmittedUtc = MyBase.Columns("SubmittedUtc")
            Me.columnCompletedUtc = MyBase.Columns("CompletedUtc")
            Me.columnReturnedXml = MyBase.Columns("ReturnedXml")
            Me.columnReturnedSHA256 = MyBase.Columns("ReturnedSHA256")
            Me.columnQRCode = MyBase.Columns("QRCode")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocumentID = New Global.System.Data.DataColumn("DocumentID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentID)
            Me.columnInvoiceUUID = New Global.System.Data.DataColumn("InvoiceUUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceUUID)
            Me.columnRevisionNo = New Global.System.Data.DataColumn("RevisionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionNo)
            Me.columnEnvironment = New Global.System.Data.DataColumn("Environment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvironment)
            Me.columnCustomerCategory = New Global.System.Data.DataColumn("CustomerCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCategory)
            Me.columnDeviceID = New Global.System.Data.DataColumn("DeviceID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeviceID)
            Me.columnXmlBytes = New Global.System.Data.DataColumn("XmlBytes", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlBytes)
            Me.columnFileSHA256 = New Global.System.Data.DataColumn("FileSHA256", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileSHA256)
            Me.columnInvoiceHash = New Global.System.Data.DataColumn("InvoiceHash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceHash)
            Me.columnApiRequest = New Global.System.Data.DataColumn("ApiRequest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApiRequest)
            Me.columnValidationReport = New Global.System.Data.DataColumn("ValidationReport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationReport)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCreatedUtc = New Global.System.Data.DataColumn("CreatedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedUtc)
            Me.columnSubmittedUtc = New Global.System.Data.DataColumn("SubmittedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittedUtc)
            Me.columnCompletedUtc = New Global.System.Data.DataColumn("CompletedUtc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletedUtc)
            Me.columnReturnedXml = New Global.System.Data.DataColumn("ReturnedXml", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnedXml)
            Me.columnReturnedSHA256 = New Global.System.Data.DataColumn("ReturnedSHA256", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnedSHA256)
            Me.columnQRCode = New Global.System.Data.DataColumn("QRCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQRCode)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocumentID}, true))
            Me.columnDocumentID.AllowDBNull = false
            Me.columnDocumentID.Unique = true
            Me.columnInvoiceUUID.AllowDBNull = false
            Me.columnRevisionNo.AllowDBNull = false
            Me.columnEnvironment.AllowDBNull = false
            Me.columnXmlBytes.AllowDBNull = false
            Me.columnFileSHA256.AllowDBNull = false
            Me.columnInvoiceHash.AllowDBNull = false
            Me.columnApiRequest.AllowDBNull = false
            Me.columnValidationReport.AllowDBNull = false
            Me.columnState.AllowDBNull = false
            Me.columnCreatedUtc.AllowDBNull = false
            Me.columnRowVersion.AllowDBNull = false
            Me.columnRowVersion.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New E_Invoice_Document_V1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(E_Invoice_Document_V1Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class E_Invoice_Document_V1Row
        Inherits Global.System.Data.DataRow
        
        Private tableE_Invoice_Document_V1 As E_Invoice_Document_V1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableE_Invoice_Document_V1 = CType(Me.Table,E_Invoice_Document_V1DataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class UserGroup_TBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserGroup_TBLRow)
        
        Private columnGroupID As Global.System.Data.DataColumn
        
        Private columnGroupName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UserGroup_TBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserGroup_TBLDataTable = CType(MyBase.Clone,UserGroup_TBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserGroup_TBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnGroupName = MyBase.Columns("GroupName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGroupID}, true))
            Me.columnGroupID.AutoIncrement = true
            Me.columnGroupID.AutoIncrementSeed = -1
            Me.columnGroupID.AutoIncrementStep = -1
            Me.columnGroupID.AllowDBNull = false
            Me.columnGroupID.ReadOnly = true
            Me.columnGroupID.Unique = true
            Me.columnGroupName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserGroup_TBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserGroup_TBLRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UserGroup_TBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserGroup_TBL As UserGroup_TBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserGroup_TBL = CType(Me.Table,UserGroup_TBLDataTable)
        End Sub
    End Class
    
End Class
