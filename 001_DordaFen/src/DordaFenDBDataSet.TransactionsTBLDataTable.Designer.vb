Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionSingleTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DordaFenDBDataSet = New DordaFenDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TransactionSingleTBLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TransactionsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionsTBLRow)
        
        Private columnMID As Global.System.Data.DataColumn
        
        Private columnMVoucherName As Global.System.Data.DataColumn
        
        Private columnMVoucherType As Global.System.Data.DataColumn
        
        Private columnMInvNo As Global.System.Data.DataColumn
        
        Private columnMParty As Global.System.Data.DataColumn
        
        Private columnMTaxNo As Global.System.Data.DataColumn
        
        Private columnMReference As Global.System.Data.DataColumn
        
        Private columnMDate As Global.System.Data.DataColumn
        
        Private columnMTime As Global.System.Data.DataColumn
        
        Private columnMPriceList As Global.System.Data.DataColumn
        
        Private columnMEmployee As Global.System.Data.DataColumn
        
        Private columnMMop As Global.System.Data.DataColumn
        
        Private columnMUser As Global.System.Data.DataColumn
        
        Private columnMBranch As Global.System.Data.DataColumn
        
        Private columnMSlNo As Global.System.Data.DataColumn
        
        Private columnMItemName As Global.System.Data.DataColumn
        
        Private columnMItemNameOthLang As Global.System.Data.DataColumn
        
        Private columnMItemCode As Global.System.Data.DataColumn
        
        Private columnMBarcode As Global.System.Data.DataColumn
        
        Private columnMModeOfItem As Global.System.Data.DataColumn
        
        Private columnMUnit As Global.System.Data.DataColumn
        
        Private columnMCategory As Global.System.Data.DataColumn
        
        Private columnMManufacturer As Global.System.Data.DataColumn
        
        Private columnMRack As Global.System.Data.DataColumn
        
        Private columnMBatchCode As Global.System.Data.DataColumn
        
        Private columnMBatchPackingDt As Global.System.Data.DataColumn
        
        Private columnMBatchExpiry As Global.System.Data.DataColumn
        
        Private columnMTaxClass As Global.System.Data.DataColumn
        
        Private columnMTaxPer As Global.System.Data.DataColumn
        
        Private columnMQty As Global.System.Data.DataColumn
        
        Private columnMQtyIN As Global.System.Data.DataColumn
        
        Private columnMQtyOUT As Global.System.Data.DataColumn
        
        Private columnMRate As Global.System.Data.DataColumn
        
        Private columnMDiscountPercPerItem As Global.System.Data.DataColumn
        
        Private columnMDiscAmtPerItem As Global.System.Data.DataColumn
        
        Private columnMTaxableRatePerItem As Global.System.Data.DataColumn
        
        Private columnMTaxRatePerItem As Global.System.Data.DataColumn
        
        Private columnMTaxableRateWithTax As Global.System.Data.DataColumn
        
        Private columnMSgstPer As Global.System.Data.DataColumn
        
        Private columnMSgstAmtTotal As Global.System.Data.DataColumn
        
        Private columnMCgstPer As Global.System.Data.DataColumn
        
        Private columnMCgstAmtTotal As Global.System.Data.DataColumn
        
        Private columnMIGstPer As Global.System.Data.DataColumn
        
        Private columnMIgstAmtTotal As Global.System.Data.DataColumn
        
        Private columnMCessPer As Global.System.Data.DataColumn
        
        Private columnMCessAmtTotal As Global.System.Data.DataColumn
        
        Private columnMGrandTotal As Global.System.Data.DataColumn
        
        Private columnMDiscountTotal As Global.System.Data.DataColumn
        
        Private columnMTaxableTotal As Global.System.Data.DataColumn
        
        Private columnMTaxTotal As Global.System.Data.DataColumn
        
        Private columnMNetTotal As Global.System.Data.DataColumn
        
        Private columnMCostRate As Global.System.Data.DataColumn
        
        Private columnMSalesRate As Global.System.Data.DataColumn
        
        Private columnMWholeSaleRate As Global.System.Data.DataColumn
        
        Private columnMMrpRate As Global.System.Data.DataColumn
        
        Private columnMProfitPerQty As Global.System.Data.DataColumn
        
        Private columnMProfitTotal As Global.System.Data.DataColumn
        
        Private columnMLineDescription As Global.System.Data.DataColumn
        
        Private columnMProcessingStatus As Global.System.Data.DataColumn
        
        Private columnMBatchStatus As Global.System.Data.DataColumn
        
        Private columnMUnitConvStatus As Global.System.Data.DataColumn
        
        Private columnMQtyCombalance As Global.System.Data.DataColumn
        
        Private columnMDestinationBranch As Global.System.Data.DataColumn
        
        Private columnMTransactionBranch As Global.System.Data.DataColumn
        
        Private columnMProcessStatus As Global.System.Data.DataColumn
        
        Private columnMItemDescription As Global.System.Data.DataColumn
        
        Private columnMImportingReference As Global.System.Data.DataColumn
        
        Private columnMPartyItemReference As Global.System.Data.DataColumn
        
        Private columnMWarranty As Global.System.Data.DataColumn
        
        Private columnMCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnMCustomize1 As Global.System.Data.DataColumn
        
        Private columnMCustomize2 As Global.System.Data.DataColumn
        
        Private columnMCustomize3 As Global.System.Data.DataColumn
        
        Private columnMImportVoucher As Global.System.Data.DataColumn
        
        Private columnMImportVoucherNo As Global.System.Data.DataColumn
        
        Private columnMImportVoucherReference As Global.System.Data.DataColumn
        
        Private columnMImportVoucherDate As Global.System.Data.DataColumn
        
        Private columnMStkLocation As Global.System.Data.DataColumn
        
        Private columnMTransferVerify As Global.System.Data.DataColumn
        
        Private columnMProjectRef As Global.System.Data.DataColumn
        
        Private columnMArea As Global.System.Data.DataColumn
        
        Private columnMTotalCost As Global.System.Data.DataColumn
        
        Private columnMTAXCatShortNo As Global.System.Data.DataColumn
        
        Private columnMRateExtraAddDivided As Global.System.Data.DataColumn
        
        Private columnMTotalLandingCost As Global.System.Data.DataColumn
        
        Private columnMLandingCostPerUnit As Global.System.Data.DataColumn
        
        Private columnMPartyState As Global.System.Data.DataColumn
        
        Private columnMPartyStateCode As Global.System.Data.DataColumn
        
        Private columnMGSTTransactonType As Global.System.Data.DataColumn
        
        Private columnMGSTBusinessType As Global.System.Data.DataColumn
        
        Private columnMConvCurrencyNM As Global.System.Data.DataColumn
        
        Private columnMConvCurrencyRate As Global.System.Data.DataColumn
        
        Private columnMConvItemRate As Global.System.Data.DataColumn
        
        Private columnMConvPriceTotal As Global.System.Data.DataColumn
        
        Private columnMConvDiscTotal As Global.System.Data.DataColumn
        
        Private columnMConvNetPrice As Global.System.Data.DataColumn
        
        Private columnMConvTaxTotal As Global.System.Data.DataColumn
        
        Private columnMConvNetTotal As Global.System.Data.DataColumn
        
        Private columnMUpdRetaiPricePer As Global.System.Data.DataColumn
        
        Private columnMUpdRetaiPriceAmt As Global.System.Data.DataColumn
        
        Private columnMUpdWholesalePricePer As Global.System.Data.DataColumn
        
        Private columnMUpdWholesalePriceAmt As Global.System.Data.DataColumn
        
        Private columnMUpdMRPPer As Global.System.Data.DataColumn
        
        Private columnMUpdMRPAmt As Global.System.Data.DataColumn
        
        Private columnMSection As Global.System.Data.DataColumn
        
        Private columnMServiceReminder As Global.System.Data.DataColumn
        
        Private columnMServiceRemindDays As Global.System.Data.DataColumn
        
        Private columnMServiceDueDate As Global.System.Data.DataColumn
        
        Private columnMDueTittle As Global.System.Data.DataColumn
        
        Private columnMNonTaxableValue As Global.System.Data.DataColumn
        
        Private columnMOrderType As Global.System.Data.DataColumn
        
        Private columnMSOrderRef As Global.System.Data.DataColumn
        
        Private columnMProfitPer As Global.System.Data.DataColumn
        
        Private columnMFreeQty As Global.System.Data.DataColumn
        
        Private columnMFreeAmt As Global.System.Data.DataColumn
        
        Private columnMFreePandL As Global.System.Data.DataColumn
        
        Private columnMCountedQty As Global.System.Data.DataColumn
        
        Private columnMNetCosting As Global.System.Data.DataColumn
        
        Private columnMCoxtPlusTax As Global.System.Data.DataColumn
        
        Private columnMOrderID As Global.System.Data.DataColumn
        
        Private columnMPrint As Global.System.Data.DataColumn
        
        Private columnMUnitCostInclVAT As Global.System.Data.DataColumn
        
        Private columnMTotalCostInclVAT As Global.System.Data.DataColumn
        
        Private columnMUnitSalesinclVAT As Global.System.Data.DataColumn
        
        Private columnMTotalSalesinclVAT As Global.System.Data.DataColumn
        
        Private columnMUnitProfitAsInclVAT As Global.System.Data.DataColumn
        
        Private columnMTotalProfitAsInclVAT As Global.System.Data.DataColumn
        
        Private columnMKOTPass As Global.System.Data.DataColumn
        
        Private columnMStockInHand As Global.System.Data.DataColumn
        
        Private columnMRebatePer As Global.System.Data.DataColumn
        
        Private columnMRebateAmt As Global.System.Data.DataColumn
        
        Private columnMRebateSupplier As Global.System.Data.DataColumn
        
        Private columnMTotalAfterDisc As Global.System.Data.DataColumn
        
        Private columnMLastCost As Global.System.Data.DataColumn
        
        Private columnMLastCostTotal As Global.System.Data.DataColumn
        
        Private columnMAverageCost As Global.System.Data.DataColumn
        
        Private columnMAverageCostTotal As Global.System.Data.DataColumn
        
        Private columnMlandingCost As Global.System.Data.DataColumn
        
        Private columnMlandingCostTotal As Global.System.Data.DataColumn
        
        Private columnMShift As Global.System.Data.DataColumn
        
        Private columnMImageURL As Global.System.Data.DataColumn
        
        Private columnMImage As Global.System.Data.DataColumn
        
        Private columnMUniqueLineIDVoucher As Global.System.Data.DataColumn
        
        Private columnMUniqueLineIDTarget As Global.System.Data.DataColumn
        
        Private columnMImportedQty As Global.System.Data.DataColumn
        
        Private columnMPendingQty As Global.System.Data.DataColumn
        
        Private columnMUniqueLineIDTargetVcType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TransactionsTBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MVoucherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVoucherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MMopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MItemNameOthLangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMItemNameOthLang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MModeOfItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMModeOfItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MRackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MBatchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBatchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MBatchPackingDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBatchPackingDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MBatchExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBatchExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MQtyINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQtyIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MQtyOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQtyOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MDiscountPercPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDiscountPercPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MDiscAmtPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDiscAmtPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxableRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxableRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxableRateWithTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxableRateWithTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSgstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSgstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSgstAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSgstAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MCgstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCgstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MCgstAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCgstAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MIGstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIGstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MIgstAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIgstAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MCessPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCessPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MCessAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCessAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxableTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxableTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MNetTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNetTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MCostRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCostRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSalesRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSalesRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MWholeSaleRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMWholeSaleRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MMrpRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMrpRate
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionsTBLRowChanging As TransactionsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionsTBLRowChanged As TransactionsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionsTBLRowDeleting As TransactionsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionsTBLRowDeleted As TransactionsTBLRowChangeEventHandler
        
    End Class
    
End Class
