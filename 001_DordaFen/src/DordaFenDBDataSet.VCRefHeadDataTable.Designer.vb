Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VCRefHeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of VCRefHeadRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VCRefHeadRow
            Get
                Return CType(Me.Rows(index),VCRefHeadRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event VCRefHeadRowChanging As VCRefHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event VCRefHeadRowChanged As VCRefHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event VCRefHeadRowDeleting As VCRefHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event VCRefHeadRowDeleted As VCRefHeadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddVCRefHeadRow(ByVal row As VCRefHeadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddVCRefHeadRow( _
                    ByVal HRef1 As String,  _
                    ByVal HRef2 As String,  _
                    ByVal HRef3 As String,  _
                    ByVal HRef4 As String,  _
                    ByVal HRef5 As String,  _
                    ByVal HRef6 As String,  _
                    ByVal HRef7 As String,  _
                    ByVal HRef8 As String,  _
                    ByVal HRef9 As String,  _
                    ByVal HRef10 As String,  _
                    ByVal RefVoucher As String) As VCRefHeadRow
            Dim rowVCRefHeadRow As VCRefHeadRow = CType(Me.NewRow,VCRefHeadRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, HRef1, HRef2, HRef3, HRef4, HRef5, HRef6, HRef7, HRef8, HRef9, HRef10, RefVoucher}
            rowVCRefHeadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVCRefHeadRow)
            Return rowVCRefHeadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByVRID(ByVal VRID As Integer) As VCRefHeadRow
            Return CType(Me.Rows.Find(New Object() {VRID}),VCRefHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VCRefHeadDataTable = CType(MyBase.Clone,VCRefHeadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VCRefHeadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVRID = MyBase.Columns("VRID")
            Me.columnHRef1 = MyBase.Columns("HRef1")
            Me.columnHRef2 = MyBase.Columns("HRef2")
            Me.columnHRef3 = MyBase.Columns("HRef3")
            Me.columnHRef4 = MyBase.Columns("HRef4")
            Me.columnHRef5 = MyBase.Columns("HRef5")
            Me.columnHRef6 = MyBase.Columns("HRef6")
            Me.columnHRef7 = MyBase.Columns("HRef7")
            Me.columnHRef8 = MyBase.Columns("HRef8")
            Me.columnHRef9 = MyBase.Columns("HRef9")
            Me.columnHRef10 = MyBase.Columns("HRef10")
            Me.columnRefVoucher = MyBase.Columns("RefVoucher")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVRID = New Global.System.Data.DataColumn("VRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRID)
            Me.columnHRef1 = New Global.System.Data.DataColumn("HRef1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef1)
            Me.columnHRef2 = New Global.System.Data.DataColumn("HRef2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef2)
            Me.columnHRef3 = New Global.System.Data.DataColumn("HRef3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef3)
            Me.columnHRef4 = New Global.System.Data.DataColumn("HRef4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef4)
            Me.columnHRef5 = New Global.System.Data.DataColumn("HRef5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef5)
            Me.columnHRef6 = New Global.System.Data.DataColumn("HRef6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef6)
            Me.columnHRef7 = New Global.System.Data.DataColumn("HRef7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef7)
            Me.columnHRef8 = New Global.System.Data.DataColumn("HRef8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef8)
            Me.columnHRef9 = New Global.System.Data.DataColumn("HRef9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef9)
            Me.columnHRef10 = New Global.System.Data.DataColumn("HRef10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHRef10)
            Me.columnRefVoucher = New Global.System.Data.DataColumn("RefVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefVoucher)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVRID}, true))
            Me.columnVRID.AutoIncrement = true
            Me.columnVRID.AutoIncrementSeed = -1
            Me.columnVRID.AutoIncrementStep = -1
            Me.columnVRID.AllowDBNull = false
            Me.columnVRID.ReadOnly = true
            Me.columnVRID.Unique = true
            Me.columnHRef1.MaxLength = 100
            Me.columnHRef2.MaxLength = 100
            Me.columnHRef3.MaxLength = 100
            Me.columnHRef4.MaxLength = 100
            Me.columnHRef5.MaxLength = 100
            Me.columnHRef6.MaxLength = 100
            Me.columnHRef7.MaxLength = 100
            Me.columnHRef8.MaxLength = 100
            Me.columnHRef9.MaxLength = 100
            Me.columnHRef10.MaxLength = 100
            Me.columnRefVoucher.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewVCRefHeadRow() As VCRefHeadRow
            Return CType(Me.NewRow,VCRefHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VCRefHeadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VCRefHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VCRefHeadRowChangedEvent) Is Nothing) Then
                RaiseEvent VCRefHeadRowChanged(Me, New VCRefHeadRowChangeEvent(CType(e.Row,VCRefHeadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VCRefHeadRowChangingEvent) Is Nothing) Then
                RaiseEvent VCRefHeadRowChanging(Me, New VCRefHeadRowChangeEvent(CType(e.Row,VCRefHeadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VCRefHeadRowDeletedEvent) Is Nothing) Then
                RaiseEvent VCRefHeadRowDeleted(Me, New VCRefHeadRowChangeEvent(CType(e.Row,VCRefHeadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VCRefHeadRowDeletingEvent) Is Nothing) Then
                RaiseEvent VCRefHeadRowDeleting(Me, New VCRefHeadRowChangeEvent(CType(e.Row,VCRefHeadRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveVCRefHeadRow(ByVal row As VCRefHeadRow)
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
            attribute2.FixedValue = "VCRefHeadDataTable"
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
    Partial Public Class CLTraItmRptDataTable
        Inherits Global.System.Data.TypedTableBase(Of CLTraItmRptRow)
        
        Private columnCLTID As Global.System.Data.DataColumn
        
        Private columniDate As Global.System.Data.DataColumn
        
        Private columniBranch As Global.System.Data.DataColumn
        
        Private columniVoucher As Global.System.Data.DataColumn
        
        Private columniVoucherType As Global.System.Data.DataColumn
        
        Private columniInvNo As Global.System.Data.DataColumn
        
        Private columniParty As Global.System.Data.DataColumn
        
        Private columniTaxNo As Global.System.Data.DataColumn
        
        Private columniReference As Global.System.Data.DataColumn
        
        Private columniPriceList As Global.System.Data.DataColumn
        
        Private columniEmployee As Global.System.Data.DataColumn
        
        Private columniMOP As Global.System.Data.DataColumn
        
        Private columniUser As Global.System.Data.DataColumn
        
        Private columniItemName As Global.System.Data.DataColumn
        
        Private columniItemOthLang As Global.System.Data.DataColumn
        
        Private columniItemCode As Global.System.Data.DataColumn
        
        Private columniBarcode As Global.System.Data.DataColumn
        
        Private columniModeOfItem As Global.System.Data.DataColumn
        
        Private columniUnit As Global.System.Data.DataColumn
        
        Private columniCategory As Global.System.Data.DataColumn
        
        Private columniManufacturer As Global.System.Data.DataColumn
        
        Private columniRack As Global.System.Data.DataColumn
        
        Private columniSection As Global.System.Data.DataColumn
        
        Private columniCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columniBatchCode As Global.System.Data.DataColumn
        
        Private columniExpiryDate As Global.System.Data.DataColumn
        
        Private columniTaxClass As Global.System.Data.DataColumn
        
        Private columniTaxPer As Global.System.Data.DataColumn
        
        Private columniQty As Global.System.Data.DataColumn
        
        Private columniRate As Global.System.Data.DataColumn
        
        Private columniDiscountPerPerItem As Global.System.Data.DataColumn
        
        Private columniDiscountAmtPerItem As Global.System.Data.DataColumn
        
        Private columniTaxableRatePerItem As Global.System.Data.DataColumn
        
        Private columniTaxRatePerItem As Global.System.Data.DataColumn
        
        Private columniTaxableRateWithTax As Global.System.Data.DataColumn
        
        Private columniSGSTPer As Global.System.Data.DataColumn
        
        Private columniSGSTAmt As Global.System.Data.DataColumn
        
        Private columniCGSTPer As Global.System.Data.DataColumn
        
        Private columniCGSTAmt As Global.System.Data.DataColumn
        
        Private columniIGSTPer As Global.System.Data.DataColumn
        
        Private columniIGSTAmt As Global.System.Data.DataColumn
        
        Private columniCessPer As Global.System.Data.DataColumn
        
        Private columniCessAmt As Global.System.Data.DataColumn
        
        Private columniGrandTotal As Global.System.Data.DataColumn
        
        Private columniDiscountTotal As Global.System.Data.DataColumn
        
        Private columniTaxableTotal As Global.System.Data.DataColumn
        
        Private columniTaxTotal As Global.System.Data.DataColumn
        
        Private columniNetTotal As Global.System.Data.DataColumn
        
        Private columniLineDescription As Global.System.Data.DataColumn
        
        Private columniImportingStatus As Global.System.Data.DataColumn
        
        Private columniCostRate As Global.System.Data.DataColumn
        
        Private columniProfitPerqty As Global.System.Data.DataColumn
        
        Private columniProfitTotal As Global.System.Data.DataColumn
        
        Private columniProfitPer As Global.System.Data.DataColumn
        
        Private columniFreeQty As Global.System.Data.DataColumn
        
        Private columniFreeAmt As Global.System.Data.DataColumn
        
        Private columniNonTaxableAmt As Global.System.Data.DataColumn
        
        Private columniStockInHand As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLTraItmRpt"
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
        Public ReadOnly Property CLTIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLTID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniVoucher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property iEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniEmployee
            End Get
        End Property
        
    End Class
    
End Class
