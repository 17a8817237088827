Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLTraItmRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLTraItmRptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCLTID = New Global.System.Data.DataColumn("CLTID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCLTID)
            Me.columniDate = New Global.System.Data.DataColumn("iDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniDate)
            Me.columniBranch = New Global.System.Data.DataColumn("iBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniBranch)
            Me.columniVoucher = New Global.System.Data.DataColumn("iVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniVoucher)
            Me.columniVoucherType = New Global.System.Data.DataColumn("iVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniVoucherType)
            Me.columniInvNo = New Global.System.Data.DataColumn("iInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniInvNo)
            Me.columniParty = New Global.System.Data.DataColumn("iParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniParty)
            Me.columniTaxNo = New Global.System.Data.DataColumn("iTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxNo)
            Me.columniReference = New Global.System.Data.DataColumn("iReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniReference)
            Me.columniPriceList = New Global.System.Data.DataColumn("iPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniPriceList)
            Me.columniEmployee = New Global.System.Data.DataColumn("iEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniEmployee)
            Me.columniMOP = New Global.System.Data.DataColumn("iMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniMOP)
            Me.columniUser = New Global.System.Data.DataColumn("iUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniUser)
            Me.columniItemName = New Global.System.Data.DataColumn("iItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniItemName)
            Me.columniItemOthLang = New Global.System.Data.DataColumn("iItemOthLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniItemOthLang)
            Me.columniItemCode = New Global.System.Data.DataColumn("iItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniItemCode)
            Me.columniBarcode = New Global.System.Data.DataColumn("iBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniBarcode)
            Me.columniModeOfItem = New Global.System.Data.DataColumn("iModeOfItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniModeOfItem)
            Me.columniUnit = New Global.System.Data.DataColumn("iUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniUnit)
            Me.columniCategory = New Global.System.Data.DataColumn("iCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCategory)
            Me.columniManufacturer = New Global.System.Data.DataColumn("iManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniManufacturer)
            Me.columniRack = New Global.System.Data.DataColumn("iRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniRack)
            Me.columniSection = New Global.System.Data.DataColumn("iSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniSection)
            Me.columniCountryOfOrigin = New Global.System.Data.DataColumn("iCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCountryOfOrigin)
            Me.columniBatchCode = New Global.System.Data.DataColumn("iBatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniBatchCode)
            Me.columniExpiryDate = New Global.System.Data.DataColumn("iExpiryDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniExpiryDate)
            Me.columniTaxClass = New Global.System.Data.DataColumn("iTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxClass)
            Me.columniTaxPer = New Global.System.Data.DataColumn("iTaxPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxPer)
            Me.columniQty = New Global.System.Data.DataColumn("iQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniQty)
            Me.columniRate = New Global.System.Data.DataColumn("iRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniRate)
            Me.columniDiscountPerPerItem = New Global.System.Data.DataColumn("iDiscountPerPerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniDiscountPerPerItem)
            Me.columniDiscountAmtPerItem = New Global.System.Data.DataColumn("iDiscountAmtPerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniDiscountAmtPerItem)
            Me.columniTaxableRatePerItem = New Global.System.Data.DataColumn("iTaxableRatePerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxableRatePerItem)
            Me.columniTaxRatePerItem = New Global.System.Data.DataColumn("iTaxRatePerItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxRatePerItem)
            Me.columniTaxableRateWithTax = New Global.System.Data.DataColumn("iTaxableRateWithTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxableRateWithTax)
            Me.columniSGSTPer = New Global.System.Data.DataColumn("iSGSTPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniSGSTPer)
            Me.columniSGSTAmt = New Global.System.Data.DataColumn("iSGSTAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniSGSTAmt)
            Me.columniCGSTPer = New Global.System.Data.DataColumn("iCGSTPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCGSTPer)
            Me.columniCGSTAmt = New Global.System.Data.DataColumn("iCGSTAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCGSTAmt)
            Me.columniIGSTPer = New Global.System.Data.DataColumn("iIGSTPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniIGSTPer)
            Me.columniIGSTAmt = New Global.System.Data.DataColumn("iIGSTAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniIGSTAmt)
            Me.columniCessPer = New Global.System.Data.DataColumn("iCessPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCessPer)
            Me.columniCessAmt = New Global.System.Data.DataColumn("iCessAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCessAmt)
            Me.columniGrandTotal = New Global.System.Data.DataColumn("iGrandTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniGrandTotal)
            Me.columniDiscountTotal = New Global.System.Data.DataColumn("iDiscountTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniDiscountTotal)
            Me.columniTaxableTotal = New Global.System.Data.DataColumn("iTaxableTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxableTotal)
            Me.columniTaxTotal = New Global.System.Data.DataColumn("iTaxTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniTaxTotal)
            Me.columniNetTotal = New Global.System.Data.DataColumn("iNetTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniNetTotal)
            Me.columniLineDescription = New Global.System.Data.DataColumn("iLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniLineDescription)
            Me.columniImportingStatus = New Global.System.Data.DataColumn("iImportingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniImportingStatus)
            Me.columniCostRate = New Global.System.Data.DataColumn("iCostRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniCostRate)
            Me.columniProfitPerqty = New Global.System.Data.DataColumn("iProfitPerqty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniProfitPerqty)
            Me.columniProfitTotal = New Global.System.Data.DataColumn("iProfitTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniProfitTotal)
            Me.columniProfitPer = New Global.System.Data.DataColumn("iProfitPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniProfitPer)
            Me.columniFreeQty = New Global.System.Data.DataColumn("iFreeQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniFreeQty)
            Me.columniFreeAmt = New Global.System.Data.DataColumn("iFreeAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniFreeAmt)
            Me.columniNonTaxableAmt = New Global.System.Data.DataColumn("iNonTaxableAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniNonTaxableAmt)
            Me.columniStockInHand = New Global.System.Data.DataColumn("iStockInHand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columniStockInHand)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCLTID}, true))
            Me.columnCLTID.AutoIncrement = true
            Me.columnCLTID.AutoIncrementSeed = -1
            Me.columnCLTID.AutoIncrementStep = -1
            Me.columnCLTID.AllowDBNull = false
            Me.columnCLTID.ReadOnly = true
            Me.columnCLTID.Unique = true
            Me.columniDate.MaxLength = 50
            Me.columniBranch.MaxLength = 50
            Me.columniVoucher.MaxLength = 50
            Me.columniVoucherType.MaxLength = 50
            Me.columniInvNo.MaxLength = 50
            Me.columniParty.MaxLength = 50
            Me.columniTaxNo.MaxLength = 50
            Me.columniReference.MaxLength = 50
            Me.columniPriceList.MaxLength = 50
            Me.columniEmployee.MaxLength = 50
            Me.columniMOP.MaxLength = 50
            Me.columniUser.MaxLength = 50
            Me.columniItemName.MaxLength = 50
            Me.columniItemOthLang.MaxLength = 50
            Me.columniItemCode.MaxLength = 50
            Me.columniBarcode.MaxLength = 50
            Me.columniModeOfItem.MaxLength = 50
            Me.columniUnit.MaxLength = 50
            Me.columniCategory.MaxLength = 50
            Me.columniManufacturer.MaxLength = 50
            Me.columniRack.MaxLength = 50
            Me.columniSection.MaxLength = 50
            Me.columniCountryOfOrigin.MaxLength = 50
            Me.columniBatchCode.MaxLength = 50
            Me.columniExpiryDate.MaxLength = 50
            Me.columniTaxClass.MaxLength = 50
            Me.columniTaxPer.MaxLength = 50
            Me.columniQty.MaxLength = 50
            Me.columniRate.MaxLength = 50
            Me.columniDiscountPerPerItem.MaxLength = 50
            Me.columniDiscountAmtPerItem.MaxLength = 50
            Me.columniTaxableRatePerItem.MaxLength = 50
            Me.columniTaxRatePerItem.MaxLength = 50
            Me.columniTaxableRateWithTax.MaxLength = 50
            Me.columniSGSTPer.MaxLength = 50
            Me.columniSGSTAmt.MaxLength = 50
            Me.columniCGSTPer.MaxLength = 50
            Me.columniCGSTAmt.MaxLength = 50
            Me.columniIGSTPer.MaxLength = 50
            Me.columniIGSTAmt.MaxLength = 50
            Me.columniCessPer.MaxLength = 50
            Me.columniCessAmt.MaxLength = 50
            Me.columniGrandTotal.MaxLength = 50
            Me.columniDiscountTotal.MaxLength = 50
            Me.columniTaxableTotal.MaxLength = 50
            Me.columniTaxTotal.MaxLength = 50
            Me.columniNetTotal.MaxLength = 50
            Me.columniLineDescription.MaxLength = 50
            Me.columniImportingStatus.MaxLength = 50
            Me.columniCostRate.MaxLength = 50
            Me.columniProfitPerqty.MaxLength = 50
            Me.columniProfitTotal.MaxLength = 50
            Me.columniProfitPer.MaxLength = 50
            Me.columniFreeQty.MaxLength = 50
            Me.columniFreeAmt.MaxLength = 50
            Me.columniNonTaxableAmt.MaxLength = 50
            Me.columniStockInHand.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewCLTraItmRptRow() As CLTraItmRptRow
            Return CType(Me.NewRow,CLTraItmRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLTraItmRptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLTraItmRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CLTraItmRptRowChangedEvent) Is Nothing) Then
                RaiseEvent CLTraItmRptRowChanged(Me, New CLTraItmRptRowChangeEvent(CType(e.Row,CLTraItmRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CLTraItmRptRowChangingEvent) Is Nothing) Then
                RaiseEvent CLTraItmRptRowChanging(Me, New CLTraItmRptRowChangeEvent(CType(e.Row,CLTraItmRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CLTraItmRptRowDeletedEvent) Is Nothing) Then
                RaiseEvent CLTraItmRptRowDeleted(Me, New CLTraItmRptRowChangeEvent(CType(e.Row,CLTraItmRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CLTraItmRptRowDeletingEvent) Is Nothing) Then
                RaiseEvent CLTraItmRptRowDeleting(Me, New CLTraItmRptRowChangeEvent(CType(e.Row,CLTraItmRptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveCLTraItmRptRow(ByVal row As CLTraItmRptRow)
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
            attribute2.FixedValue = "CLTraItmRptDataTable"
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
    Partial Public Class CLTraSingleRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLTraSingleRptRow)
        
        Private columnCLSRID As Global.System.Data.DataColumn
        
        Private columnSDate As Global.System.Data.DataColumn
        
        Private columnSVoucher As Global.System.Data.DataColumn
        
        Private columnSVoucherType As Global.System.Data.DataColumn
        
        Private columnSBranch As Global.System.Data.DataColumn
        
        Private columnSDestBranch As Global.System.Data.DataColumn
        
        Private columnSInvNo As Global.System.Data.DataColumn
        
        Private columnSParty As Global.System.Data.DataColumn
        
        Private columnSTaxNo As Global.System.Data.DataColumn
        
        Private columnSReference As Global.System.Data.DataColumn
        
        Private columnSPriceList As Global.System.Data.DataColumn
        
        Private columnSEmployee As Global.System.Data.DataColumn
        
        Private columnSUser As Global.System.Data.DataColumn
        
        Private columnSTotalQty As Global.System.Data.DataColumn
        
        Private columnSGrandTotal As Global.System.Data.DataColumn
        
        Private columnSDiscount As Global.System.Data.DataColumn
        
        Private columnSTaxableAmt As Global.System.Data.DataColumn
        
        Private columnSNonTaxableAmt As Global.System.Data.DataColumn
        
        Private columnSTax As Global.System.Data.DataColumn
        
        Private columnSNetAmount As Global.System.Data.DataColumn
        
        Private columnSMOP As Global.System.Data.DataColumn
        
        Private columnSMOPCashAC As Global.System.Data.DataColumn
        
        Private columnSMOPCashAmt As Global.System.Data.DataColumn
        
        Private columnSMOPBankAC As Global.System.Data.DataColumn
        
        Private columnSMOPBankAmt As Global.System.Data.DataColumn
        
        Private columnSMOPCreditAC As Global.System.Data.DataColumn
        
        Private columnSMOPCreditAmt As Global.System.Data.DataColumn
        
        Private columnSExtraAccount As Global.System.Data.DataColumn
        
        Private columnSExtraACDetails As Global.System.Data.DataColumn
        
        Private columnSExtraAccAmt As Global.System.Data.DataColumn
        
        Private columnSNetMinExtraAcc As Global.System.Data.DataColumn
        
        Private columnSNarration As Global.System.Data.DataColumn
        
        Private columnSImportingStatus As Global.System.Data.DataColumn
        
        Private columnSSGST As Global.System.Data.DataColumn
        
        Private columnSCGST As Global.System.Data.DataColumn
        
        Private columnSIGST As Global.System.Data.DataColumn
        
        Private columnSCess As Global.System.Data.DataColumn
        
        Private columnSPartyState As Global.System.Data.DataColumn
        
        Private columnSStateCode As Global.System.Data.DataColumn
        
        Private columnSTransactionType As Global.System.Data.DataColumn
        
        Private columnSBusinessType As Global.System.Data.DataColumn
        
        Private columnSPrifit As Global.System.Data.DataColumn
        
        Private columniSProfitPer As Global.System.Data.DataColumn
        
        Private columniSFreeQty As Global.System.Data.DataColumn
        
        Private columniSFreeAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLTraSingleRpt"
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
        Public ReadOnly Property CLSRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLSRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SDestBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDestBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property STaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property STotalQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTotalQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDiscount
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraSingleRptRowChanging As CLTraSingleRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraSingleRptRowChanged As CLTraSingleRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraSingleRptRowDeleting As CLTraSingleRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event CLTraSingleRptRowDeleted As CLTraSingleRptRowChangeEventHandler
        
    End Class
    
End Class
