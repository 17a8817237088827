Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactioRpdWidthDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactioRpdWidthRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnComonVcName = New Global.System.Data.DataColumn("ComonVcName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComonVcName)
            Me.columnMDate = New Global.System.Data.DataColumn("MDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDate)
            Me.columnMBranch = New Global.System.Data.DataColumn("MBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBranch)
            Me.columnMVoucher = New Global.System.Data.DataColumn("MVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVoucher)
            Me.columnMVoucherType = New Global.System.Data.DataColumn("MVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVoucherType)
            Me.columnMInvNo = New Global.System.Data.DataColumn("MInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMInvNo)
            Me.columnMParty = New Global.System.Data.DataColumn("MParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMParty)
            Me.columnMTaxNo = New Global.System.Data.DataColumn("MTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxNo)
            Me.columnMRef = New Global.System.Data.DataColumn("MRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRef)
            Me.columnMPriceList = New Global.System.Data.DataColumn("MPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPriceList)
            Me.columnMEmployee = New Global.System.Data.DataColumn("MEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEmployee)
            Me.columnMMop = New Global.System.Data.DataColumn("MMop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMop)
            Me.columnMUser = New Global.System.Data.DataColumn("MUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUser)
            Me.columnMItem = New Global.System.Data.DataColumn("MItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItem)
            Me.columnMItemOthLang = New Global.System.Data.DataColumn("MItemOthLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemOthLang)
            Me.columnMItemCode = New Global.System.Data.DataColumn("MItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemCode)
            Me.columnMBarcode = New Global.System.Data.DataColumn("MBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBarcode)
            Me.columnMModeofitem = New Global.System.Data.DataColumn("MModeofitem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMModeofitem)
            Me.columnMUnit = New Global.System.Data.DataColumn("MUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnit)
            Me.columnMCategory = New Global.System.Data.DataColumn("MCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCategory)
            Me.columnMManufacturer = New Global.System.Data.DataColumn("MManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMManufacturer)
            Me.columnMRack = New Global.System.Data.DataColumn("MRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRack)
            Me.columnMBatchCode = New Global.System.Data.DataColumn("MBatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchCode)
            Me.columnMExpDate = New Global.System.Data.DataColumn("MExpDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMExpDate)
            Me.columnMTaxClass = New Global.System.Data.DataColumn("MTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxClass)
            Me.columnMTaxPer = New Global.System.Data.DataColumn("MTaxPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxPer)
            Me.columnMQty = New Global.System.Data.DataColumn("MQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQty)
            Me.columnMRate = New Global.System.Data.DataColumn("MRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRate)
            Me.columnMDiscPerPerQty = New Global.System.Data.DataColumn("MDiscPerPerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscPerPerQty)
            Me.columnMDiscAmtPerItem = New Global.System.Data.DataColumn("MDiscAmtPerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscAmtPerItem)
            Me.columnMTaxableRatePerItem = New Global.System.Data.DataColumn("MTaxableRatePerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableRatePerItem)
            Me.columnMTaxRatePerItem = New Global.System.Data.DataColumn("MTaxRatePerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxRatePerItem)
            Me.columnMTaxableRateWithTax = New Global.System.Data.DataColumn("MTaxableRateWithTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableRateWithTax)
            Me.columnMGrandTotal = New Global.System.Data.DataColumn("MGrandTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGrandTotal)
            Me.columnMDiscTotal = New Global.System.Data.DataColumn("MDiscTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscTotal)
            Me.columnMTaxableTotal = New Global.System.Data.DataColumn("MTaxableTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableTotal)
            Me.columnMTaxTotal = New Global.System.Data.DataColumn("MTaxTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxTotal)
            Me.columnMNetTotal = New Global.System.Data.DataColumn("MNetTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNetTotal)
            Me.columnMCostRate = New Global.System.Data.DataColumn("MCostRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCostRate)
            Me.columnMProfitPerQty = New Global.System.Data.DataColumn("MProfitPerQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitPerQty)
            Me.columnMProfitTotal = New Global.System.Data.DataColumn("MProfitTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitTotal)
            Me.columnMLineDescription = New Global.System.Data.DataColumn("MLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLineDescription)
            Me.columnMImportStatus = New Global.System.Data.DataColumn("MImportStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportStatus)
            Me.columnMSDate = New Global.System.Data.DataColumn("MSDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDate)
            Me.columnMSVC = New Global.System.Data.DataColumn("MSVC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSVC)
            Me.columnMSType = New Global.System.Data.DataColumn("MSType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSType)
            Me.columnMSBranch = New Global.System.Data.DataColumn("MSBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSBranch)
            Me.columnMSInvNo = New Global.System.Data.DataColumn("MSInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSInvNo)
            Me.columnMSParty = New Global.System.Data.DataColumn("MSParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSParty)
            Me.columnMSTaxNo = New Global.System.Data.DataColumn("MSTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxNo)
            Me.columnMSRef = New Global.System.Data.DataColumn("MSRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRef)
            Me.columnMSPriceList = New Global.System.Data.DataColumn("MSPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPriceList)
            Me.columnMSEmployee = New Global.System.Data.DataColumn("MSEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSEmployee)
            Me.columnMSUser = New Global.System.Data.DataColumn("MSUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSUser)
            Me.columnMSTotQty = New Global.System.Data.DataColumn("MSTotQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotQty)
            Me.columnMSGrandTotal = New Global.System.Data.DataColumn("MSGrandTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSGrandTotal)
            Me.columnMSDiscount = New Global.System.Data.DataColumn("MSDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDiscount)
            Me.columnMSTaxable = New Global.System.Data.DataColumn("MSTaxable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxable)
            Me.columnMSTax = New Global.System.Data.DataColumn("MSTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTax)
            Me.columnMSNetAmt = New Global.System.Data.DataColumn("MSNetAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNetAmt)
            Me.columnMSProfit = New Global.System.Data.DataColumn("MSProfit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProfit)
            Me.columnMSMOP = New Global.System.Data.DataColumn("MSMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOP)
            Me.columnMSMOPCashAC = New Global.System.Data.DataColumn("MSMOPCashAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCashAC)
            Me.columnMSMOPCashAmt = New Global.System.Data.DataColumn("MSMOPCashAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCashAmt)
            Me.columnMSMOPBankAc = New Global.System.Data.DataColumn("MSMOPBankAc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPBankAc)
            Me.columnMSMOPBankAmt = New Global.System.Data.DataColumn("MSMOPBankAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPBankAmt)
            Me.columnMSMOPCreditAc = New Global.System.Data.DataColumn("MSMOPCreditAc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCreditAc)
            Me.columnMSMOPCreditAmt = New Global.System.Data.DataColumn("MSMOPCreditAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCreditAmt)
            Me.columnMSExtraAcc = New Global.System.Data.DataColumn("MSExtraAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAcc)
            Me.columnMSExtraAccDetails = New Global.System.Data.DataColumn("MSExtraAccDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccDetails)
            Me.columnMSExtraAccAmt = New Global.System.Data.DataColumn("MSExtraAccAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccAmt)
            Me.columnMSNarration = New Global.System.Data.DataColumn("MSNarration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNarration)
            Me.columnMSNetMinExtraAcc = New Global.System.Data.DataColumn("MSNetMinExtraAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNetMinExtraAcc)
            Me.columnMSDestBranch = New Global.System.Data.DataColumn("MSDestBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDestBranch)
            Me.columnMSImportingStatus = New Global.System.Data.DataColumn("MSImportingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSImportingStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnComonVcName.MaxLength = 50
            Me.columnMDate.MaxLength = 50
            Me.columnMBranch.MaxLength = 50
            Me.columnMVoucher.MaxLength = 50
            Me.columnMVoucherType.MaxLength = 50
            Me.columnMInvNo.MaxLength = 50
            Me.columnMParty.MaxLength = 50
            Me.columnMTaxNo.MaxLength = 50
            Me.columnMRef.MaxLength = 50
            Me.columnMPriceList.MaxLength = 50
            Me.columnMEmployee.MaxLength = 50
            Me.columnMMop.MaxLength = 50
            Me.columnMUser.MaxLength = 50
            Me.columnMItem.MaxLength = 50
            Me.columnMItemOthLang.MaxLength = 50
            Me.columnMItemCode.MaxLength = 50
            Me.columnMBarcode.MaxLength = 50
            Me.columnMModeofitem.MaxLength = 50
            Me.columnMUnit.MaxLength = 50
            Me.columnMCategory.MaxLength = 50
            Me.columnMManufacturer.MaxLength = 50
            Me.columnMRack.MaxLength = 50
            Me.columnMBatchCode.MaxLength = 50
            Me.columnMExpDate.MaxLength = 50
            Me.columnMTaxClass.MaxLength = 50
            Me.columnMTaxPer.MaxLength = 50
            Me.columnMQty.MaxLength = 50
            Me.columnMRate.MaxLength = 50
            Me.columnMDiscPerPerQty.MaxLength = 50
            Me.columnMDiscAmtPerItem.MaxLength = 50
            Me.columnMTaxableRatePerItem.MaxLength = 50
            Me.columnMTaxRatePerItem.MaxLength = 50
            Me.columnMTaxableRateWithTax.MaxLength = 50
            Me.columnMGrandTotal.MaxLength = 50
            Me.columnMDiscTotal.MaxLength = 50
            Me.columnMTaxableTotal.MaxLength = 50
            Me.columnMTaxTotal.MaxLength = 50
            Me.columnMNetTotal.MaxLength = 50
            Me.columnMCostRate.MaxLength = 50
            Me.columnMProfitPerQty.MaxLength = 50
            Me.columnMProfitTotal.MaxLength = 50
            Me.columnMLineDescription.MaxLength = 50
            Me.columnMImportStatus.MaxLength = 50
            Me.columnMSDate.MaxLength = 50
            Me.columnMSVC.MaxLength = 50
            Me.columnMSType.MaxLength = 50
            Me.columnMSBranch.MaxLength = 50
            Me.columnMSInvNo.MaxLength = 50
            Me.columnMSParty.MaxLength = 50
            Me.columnMSTaxNo.MaxLength = 50
            Me.columnMSRef.MaxLength = 50
            Me.columnMSPriceList.MaxLength = 50
            Me.columnMSEmployee.MaxLength = 50
            Me.columnMSUser.MaxLength = 50
            Me.columnMSTotQty.MaxLength = 50
            Me.columnMSGrandTotal.MaxLength = 50
            Me.columnMSDiscount.MaxLength = 50
            Me.columnMSTaxable.MaxLength = 50
            Me.columnMSTax.MaxLength = 50
            Me.columnMSNetAmt.MaxLength = 50
            Me.columnMSProfit.MaxLength = 50
            Me.columnMSMOP.MaxLength = 50
            Me.columnMSMOPCashAC.MaxLength = 50
            Me.columnMSMOPCashAmt.MaxLength = 50
            Me.columnMSMOPBankAc.MaxLength = 50
            Me.columnMSMOPBankAmt.MaxLength = 50
            Me.columnMSMOPCreditAc.MaxLength = 50
            Me.columnMSMOPCreditAmt.MaxLength = 50
            Me.columnMSExtraAcc.MaxLength = 50
            Me.columnMSExtraAccDetails.MaxLength = 50
            Me.columnMSExtraAccAmt.MaxLength = 50
            Me.columnMSNarration.MaxLength = 50
            Me.columnMSNetMinExtraAcc.MaxLength = 50
            Me.columnMSDestBranch.MaxLength = 50
            Me.columnMSImportingStatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewTransactioRpdWidthRow() As TransactioRpdWidthRow
            Return CType(Me.NewRow,TransactioRpdWidthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransactioRpdWidthRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransactioRpdWidthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TransactioRpdWidthRowChanged(Me, New TransactioRpdWidthRowChangeEvent(CType(e.Row,TransactioRpdWidthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TransactioRpdWidthRowChanging(Me, New TransactioRpdWidthRowChangeEvent(CType(e.Row,TransactioRpdWidthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TransactioRpdWidthRowDeleted(Me, New TransactioRpdWidthRowChangeEvent(CType(e.Row,TransactioRpdWidthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TransactioRpdWidthRowDeleting(Me, New TransactioRpdWidthRowChangeEvent(CType(e.Row,TransactioRpdWidthRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveTransactioRpdWidthRow(ByVal row As TransactioRpdWidthRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "TransactioRpdWidthDataTable"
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
    Partial Public Class UnitConvertionHeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnitConvertionHeadRow)
        
        Private columnConvID As Global.System.Data.DataColumn
        
        Private columnConvItemCode As Global.System.Data.DataColumn
        
        Private columnConvMainUnit As Global.System.Data.DataColumn
        
        Private columnConvtedUnit As Global.System.Data.DataColumn
        
        Private columnConvUnitOfMessure As Global.System.Data.DataColumn
        
        Private columnConvCostPrice As Global.System.Data.DataColumn
        
        Private columnConvRetailPrice As Global.System.Data.DataColumn
        
        Private columnConvWholesalePrice As Global.System.Data.DataColumn
        
        Private columnConvMRP As Global.System.Data.DataColumn
        
        Private columnConvBarcode As Global.System.Data.DataColumn
        
        Private columnConvItemName As Global.System.Data.DataColumn
        
        Private columnConvLastCost As Global.System.Data.DataColumn
        
        Private columnConvAverageCost As Global.System.Data.DataColumn
        
        Private columnConvLandingCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UnitConvertionHead"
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
        Public ReadOnly Property ConvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ConvItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ConvMainUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvMainUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ConvtedUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvtedUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ConvUnitOfMessureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvUnitOfMessure
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event UnitConvertionHeadRowChanging As UnitConvertionHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event UnitConvertionHeadRowChanged As UnitConvertionHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event UnitConvertionHeadRowDeleting As UnitConvertionHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event UnitConvertionHeadRowDeleted As UnitConvertionHeadRowChangeEventHandler
        
    End Class
    
End Class
