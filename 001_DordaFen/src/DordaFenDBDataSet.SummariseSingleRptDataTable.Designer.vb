Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SummarisedTraItmRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of SummarisedTraItmRptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSMTID = New Global.System.Data.DataColumn("SMTID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTID)
            Me.columnSummDate = New Global.System.Data.DataColumn("SummDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummDate)
            Me.columnSummBranch = New Global.System.Data.DataColumn("SummBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummBranch)
            Me.columnSummVoucher = New Global.System.Data.DataColumn("SummVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummVoucher)
            Me.columnSummVoucherType = New Global.System.Data.DataColumn("SummVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummVoucherType)
            Me.columnSummInvNo = New Global.System.Data.DataColumn("SummInvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummInvNo)
            Me.columnSummParty = New Global.System.Data.DataColumn("SummParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummParty)
            Me.columnSummTaxNo = New Global.System.Data.DataColumn("SummTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxNo)
            Me.columnSummReference = New Global.System.Data.DataColumn("SummReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummReference)
            Me.columnSummPriceList = New Global.System.Data.DataColumn("SummPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummPriceList)
            Me.columnSummEmployee = New Global.System.Data.DataColumn("SummEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummEmployee)
            Me.columnSummMOP = New Global.System.Data.DataColumn("SummMOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummMOP)
            Me.columnSummUser = New Global.System.Data.DataColumn("SummUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummUser)
            Me.columnSummItemName = New Global.System.Data.DataColumn("SummItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummItemName)
            Me.columnSummItemOthLang = New Global.System.Data.DataColumn("SummItemOthLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummItemOthLang)
            Me.columnSummItemCode = New Global.System.Data.DataColumn("SummItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummItemCode)
            Me.columnSummBarcode = New Global.System.Data.DataColumn("SummBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummBarcode)
            Me.columnSummModeOfItem = New Global.System.Data.DataColumn("SummModeOfItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummModeOfItem)
            Me.columnSummUnit = New Global.System.Data.DataColumn("SummUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummUnit)
            Me.columnSummCategory = New Global.System.Data.DataColumn("SummCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummCategory)
            Me.columnSummManufacturer = New Global.System.Data.DataColumn("SummManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummManufacturer)
            Me.columnSummRack = New Global.System.Data.DataColumn("SummRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummRack)
            Me.columnSummSection = New Global.System.Data.DataColumn("SummSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummSection)
            Me.columnSummSummCountryOfOrigin = New Global.System.Data.DataColumn("SummSummCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummSummCountryOfOrigin)
            Me.columnSummBatchCode = New Global.System.Data.DataColumn("SummBatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummBatchCode)
            Me.columnSummExpiryDate = New Global.System.Data.DataColumn("SummExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummExpiryDate)
            Me.columnSummTaxClass = New Global.System.Data.DataColumn("SummTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxClass)
            Me.columnSummTaxPer = New Global.System.Data.DataColumn("SummTaxPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxPer)
            Me.columnSummQty = New Global.System.Data.DataColumn("SummQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummQty)
            Me.columnSummRate = New Global.System.Data.DataColumn("SummRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummRate)
            Me.columnSummDiscountPerPerItem = New Global.System.Data.DataColumn("SummDiscountPerPerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummDiscountPerPerItem)
            Me.columnSummDiscountAmtPerItem = New Global.System.Data.DataColumn("SummDiscountAmtPerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummDiscountAmtPerItem)
            Me.columnSummTaxableRatePerItem = New Global.System.Data.DataColumn("SummTaxableRatePerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxableRatePerItem)
            Me.columnSummTaxRatePerItem = New Global.System.Data.DataColumn("SummTaxRatePerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxRatePerItem)
            Me.columnSummTaxableRateWithTax = New Global.System.Data.DataColumn("SummTaxableRateWithTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxableRateWithTax)
            Me.columnSummSGSTPer = New Global.System.Data.DataColumn("SummSGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummSGSTPer)
            Me.columnSummSGSTAmt = New Global.System.Data.DataColumn("SummSGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummSGSTAmt)
            Me.columnSummCGSTPer = New Global.System.Data.DataColumn("SummCGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummCGSTPer)
            Me.columnSummCGSTAmt = New Global.System.Data.DataColumn("SummCGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummCGSTAmt)
            Me.columnSummIGSTPer = New Global.System.Data.DataColumn("SummIGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummIGSTPer)
            Me.columnSummIGSTAmt = New Global.System.Data.DataColumn("SummIGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummIGSTAmt)
            Me.columnSummCessPer = New Global.System.Data.DataColumn("SummCessPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummCessPer)
            Me.columnSummCessAmt = New Global.System.Data.DataColumn("SummCessAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummCessAmt)
            Me.columnSummGrandTotal = New Global.System.Data.DataColumn("SummGrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummGrandTotal)
            Me.columnSummDiscountTotal = New Global.System.Data.DataColumn("SummDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummDiscountTotal)
            Me.columnSummTaxableTotal = New Global.System.Data.DataColumn("SummTaxableTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxableTotal)
            Me.columnSummTaxTotal = New Global.System.Data.DataColumn("SummTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummTaxTotal)
            Me.columnSummNetTotal = New Global.System.Data.DataColumn("SummNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummNetTotal)
            Me.columnSummLineDescription = New Global.System.Data.DataColumn("SummLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummLineDescription)
            Me.columnSummImportingStatus = New Global.System.Data.DataColumn("SummImportingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummImportingStatus)
            Me.columnSummCostRate = New Global.System.Data.DataColumn("SummCostRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummCostRate)
            Me.columnSummProfitPerqty = New Global.System.Data.DataColumn("SummProfitPerqty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummProfitPerqty)
            Me.columnSummProfitTotal = New Global.System.Data.DataColumn("SummProfitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummProfitTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSMTID}, true))
            Me.columnSMTID.AutoIncrement = true
            Me.columnSMTID.AutoIncrementSeed = -1
            Me.columnSMTID.AutoIncrementStep = -1
            Me.columnSMTID.AllowDBNull = false
            Me.columnSMTID.ReadOnly = true
            Me.columnSMTID.Unique = true
            Me.columnSummBranch.MaxLength = 50
            Me.columnSummVoucher.MaxLength = 50
            Me.columnSummVoucherType.MaxLength = 50
            Me.columnSummParty.MaxLength = 250
            Me.columnSummTaxNo.MaxLength = 50
            Me.columnSummReference.MaxLength = 2147483647
            Me.columnSummPriceList.MaxLength = 50
            Me.columnSummEmployee.MaxLength = 50
            Me.columnSummMOP.MaxLength = 50
            Me.columnSummUser.MaxLength = 50
            Me.columnSummItemName.MaxLength = 100
            Me.columnSummItemOthLang.MaxLength = 100
            Me.columnSummItemCode.MaxLength = 100
            Me.columnSummBarcode.MaxLength = 100
            Me.columnSummModeOfItem.MaxLength = 50
            Me.columnSummUnit.MaxLength = 50
            Me.columnSummCategory.MaxLength = 50
            Me.columnSummManufacturer.MaxLength = 50
            Me.columnSummRack.MaxLength = 50
            Me.columnSummSection.MaxLength = 50
            Me.columnSummSummCountryOfOrigin.MaxLength = 100
            Me.columnSummBatchCode.MaxLength = 50
            Me.columnSummTaxClass.MaxLength = 50
            Me.columnSummLineDescription.MaxLength = 2147483647
            Me.columnSummImportingStatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewSummarisedTraItmRptRow() As SummarisedTraItmRptRow
            Return CType(Me.NewRow,SummarisedTraItmRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SummarisedTraItmRptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SummarisedTraItmRptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SummarisedTraItmRptRowChanged(Me, New SummarisedTraItmRptRowChangeEvent(CType(e.Row,SummarisedTraItmRptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SummarisedTraItmRptRowChanging(Me, New SummarisedTraItmRptRowChangeEvent(CType(e.Row,SummarisedTraItmRptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SummarisedTraItmRptRowDeleted(Me, New SummarisedTraItmRptRowChangeEvent(CType(e.Row,SummarisedTraItmRptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SummarisedTraItmRptRowDeleting(Me, New SummarisedTraItmRptRowChangeEvent(CType(e.Row,SummarisedTraItmRptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveSummarisedTraItmRptRow(ByVal row As SummarisedTraItmRptRow)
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
            attribute2.FixedValue = "SummarisedTraItmRptDataTable"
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
    Partial Public Class SummariseSingleRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of SummariseSingleRptRow)
        
        Private columnSMSRID As Global.System.Data.DataColumn
        
        Private columnSumDate As Global.System.Data.DataColumn
        
        Private columnSumVoucher As Global.System.Data.DataColumn
        
        Private columnSumVoucherType As Global.System.Data.DataColumn
        
        Private columnSumBranch As Global.System.Data.DataColumn
        
        Private columnSumDestBranch As Global.System.Data.DataColumn
        
        Private columnSumInvNo As Global.System.Data.DataColumn
        
        Private columnSumParty As Global.System.Data.DataColumn
        
        Private columnSumTaxNo As Global.System.Data.DataColumn
        
        Private columnSumReference As Global.System.Data.DataColumn
        
        Private columnSumPriceList As Global.System.Data.DataColumn
        
        Private columnSumEmployee As Global.System.Data.DataColumn
        
        Private columnSumUser As Global.System.Data.DataColumn
        
        Private columnSumTotalQty As Global.System.Data.DataColumn
        
        Private columnSumGrandTotal As Global.System.Data.DataColumn
        
        Private columnSumDiscount As Global.System.Data.DataColumn
        
        Private columnSumTaxableAmt As Global.System.Data.DataColumn
        
        Private columnSumNonTaxableAmt As Global.System.Data.DataColumn
        
        Private columnSumTax As Global.System.Data.DataColumn
        
        Private columnSumNetAmount As Global.System.Data.DataColumn
        
        Private columnSumMOP As Global.System.Data.DataColumn
        
        Private columnSumMOPCashAC As Global.System.Data.DataColumn
        
        Private columnSumMOPCashAmt As Global.System.Data.DataColumn
        
        Private columnSumMOPBankAC As Global.System.Data.DataColumn
        
        Private columnSumMOPBankAmt As Global.System.Data.DataColumn
        
        Private columnSumMOPCreditAC As Global.System.Data.DataColumn
        
        Private columnSumMOPCreditAmt As Global.System.Data.DataColumn
        
        Private columnSumExtraAccount As Global.System.Data.DataColumn
        
        Private columnSumExtraACDetails As Global.System.Data.DataColumn
        
        Private columnSumExtraAccAmt As Global.System.Data.DataColumn
        
        Private columnSumNetMinExtraAcc As Global.System.Data.DataColumn
        
        Private columnSumNarration As Global.System.Data.DataColumn
        
        Private columnSumImportingStatus As Global.System.Data.DataColumn
        
        Private columnSumSGST As Global.System.Data.DataColumn
        
        Private columnSumCGST As Global.System.Data.DataColumn
        
        Private columnSumIGST As Global.System.Data.DataColumn
        
        Private columnSumCess As Global.System.Data.DataColumn
        
        Private columnSumPartyState As Global.System.Data.DataColumn
        
        Private columnSumStateCode As Global.System.Data.DataColumn
        
        Private columnSumTransactionType As Global.System.Data.DataColumn
        
        Private columnSumBusinessType As Global.System.Data.DataColumn
        
        Private columnSumPrifit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SummariseSingleRpt"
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
        Public ReadOnly Property SMSRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumDestBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumDestBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumTotalQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumTotalQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumTaxableAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumTaxableAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumNonTaxableAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumNonTaxableAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SumNetAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumNetAmount
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummariseSingleRptRowChanging As SummariseSingleRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummariseSingleRptRowChanged As SummariseSingleRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummariseSingleRptRowDeleting As SummariseSingleRptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SummariseSingleRptRowDeleted As SummariseSingleRptRowChangeEventHandler
        
    End Class
    
End Class
