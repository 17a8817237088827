Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BatchHeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of BatchHeadRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BatchRetailPlusTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchRetailPlusTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BatchSectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchSection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BatchLastCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchLastCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BatchLandingCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchLandingCost
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BatchHeadRow
            Get
                Return CType(Me.Rows(index),BatchHeadRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event BatchHeadRowChanging As BatchHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event BatchHeadRowChanged As BatchHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event BatchHeadRowDeleting As BatchHeadRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event BatchHeadRowDeleted As BatchHeadRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddBatchHeadRow(ByVal row As BatchHeadRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddBatchHeadRow( _
                    ByVal BatchCode As String,  _
                    ByVal BatchPackingDate As Date,  _
                    ByVal BatchExpiry As Date,  _
                    ByVal BatchItemName As String,  _
                    ByVal BatchItemNameOlang As String,  _
                    ByVal BatchItemCode As String,  _
                    ByVal BatchItemBarcode As String,  _
                    ByVal BatchCost As Decimal,  _
                    ByVal BatchRetail As Decimal,  _
                    ByVal BatchWholsale As Decimal,  _
                    ByVal BatchMRP As Decimal,  _
                    ByVal BatchAvailableQty As Decimal,  _
                    ByVal BatchStkIN As Decimal,  _
                    ByVal BatchStkOUT As Decimal,  _
                    ByVal BatchRetailPlusTax As Decimal,  _
                    ByVal BatchSection As String,  _
                    ByVal BatchLastCost As Decimal,  _
                    ByVal BatchLandingCost As Decimal) As BatchHeadRow
            Dim rowBatchHeadRow As BatchHeadRow = CType(Me.NewRow,BatchHeadRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BatchCode, BatchPackingDate, BatchExpiry, BatchItemName, BatchItemNameOlang, BatchItemCode, BatchItemBarcode, BatchCost, BatchRetail, BatchWholsale, BatchMRP, BatchAvailableQty, BatchStkIN, BatchStkOUT, BatchRetailPlusTax, BatchSection, BatchLastCost, BatchLandingCost}
            rowBatchHeadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBatchHeadRow)
            Return rowBatchHeadRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByBatchID(ByVal BatchID As Integer) As BatchHeadRow
            Return CType(Me.Rows.Find(New Object() {BatchID}),BatchHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BatchHeadDataTable = CType(MyBase.Clone,BatchHeadDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BatchHeadDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBatchID = MyBase.Columns("BatchID")
            Me.columnBatchCode = MyBase.Columns("BatchCode")
            Me.columnBatchPackingDate = MyBase.Columns("BatchPackingDate")
            Me.columnBatchExpiry = MyBase.Columns("BatchExpiry")
            Me.columnBatchItemName = MyBase.Columns("BatchItemName")
            Me.columnBatchItemNameOlang = MyBase.Columns("BatchItemNameOlang")
            Me.columnBatchItemCode = MyBase.Columns("BatchItemCode")
            Me.columnBatchItemBarcode = MyBase.Columns("BatchItemBarcode")
            Me.columnBatchCost = MyBase.Columns("BatchCost")
            Me.columnBatchRetail = MyBase.Columns("BatchRetail")
            Me.columnBatchWholsale = MyBase.Columns("BatchWholsale")
            Me.columnBatchMRP = MyBase.Columns("BatchMRP")
            Me.columnBatchAvailableQty = MyBase.Columns("BatchAvailableQty")
            Me.columnBatchStkIN = MyBase.Columns("BatchStkIN")
            Me.columnBatchStkOUT = MyBase.Columns("BatchStkOUT")
            Me.columnBatchRetailPlusTax = MyBase.Columns("BatchRetailPlusTax")
            Me.columnBatchSection = MyBase.Columns("BatchSection")
            Me.columnBatchLastCost = MyBase.Columns("BatchLastCost")
            Me.columnBatchLandingCost = MyBase.Columns("BatchLandingCost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBatchID = New Global.System.Data.DataColumn("BatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchID)
            Me.columnBatchCode = New Global.System.Data.DataColumn("BatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCode)
            Me.columnBatchPackingDate = New Global.System.Data.DataColumn("BatchPackingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchPackingDate)
            Me.columnBatchExpiry = New Global.System.Data.DataColumn("BatchExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchExpiry)
            Me.columnBatchItemName = New Global.System.Data.DataColumn("BatchItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchItemName)
            Me.columnBatchItemNameOlang = New Global.System.Data.DataColumn("BatchItemNameOlang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchItemNameOlang)
            Me.columnBatchItemCode = New Global.System.Data.DataColumn("BatchItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchItemCode)
            Me.columnBatchItemBarcode = New Global.System.Data.DataColumn("BatchItemBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchItemBarcode)
            Me.columnBatchCost = New Global.System.Data.DataColumn("BatchCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchCost)
            Me.columnBatchRetail = New Global.System.Data.DataColumn("BatchRetail", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchRetail)
            Me.columnBatchWholsale = New Global.System.Data.DataColumn("BatchWholsale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchWholsale)
            Me.columnBatchMRP = New Global.System.Data.DataColumn("BatchMRP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchMRP)
            Me.columnBatchAvailableQty = New Global.System.Data.DataColumn("BatchAvailableQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchAvailableQty)
            Me.columnBatchStkIN = New Global.System.Data.DataColumn("BatchStkIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchStkIN)
            Me.columnBatchStkOUT = New Global.System.Data.DataColumn("BatchStkOUT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchStkOUT)
            Me.columnBatchRetailPlusTax = New Global.System.Data.DataColumn("BatchRetailPlusTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchRetailPlusTax)
            Me.columnBatchSection = New Global.System.Data.DataColumn("BatchSection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchSection)
            Me.columnBatchLastCost = New Global.System.Data.DataColumn("BatchLastCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchLastCost)
            Me.columnBatchLandingCost = New Global.System.Data.DataColumn("BatchLandingCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchLandingCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBatchID}, true))
            Me.columnBatchID.AutoIncrement = true
            Me.columnBatchID.AutoIncrementSeed = -1
            Me.columnBatchID.AutoIncrementStep = -1
            Me.columnBatchID.AllowDBNull = false
            Me.columnBatchID.ReadOnly = true
            Me.columnBatchID.Unique = true
            Me.columnBatchCode.MaxLength = 50
            Me.columnBatchItemName.MaxLength = 2147483647
            Me.columnBatchItemNameOlang.MaxLength = 2147483647
            Me.columnBatchItemCode.MaxLength = 100
            Me.columnBatchItemBarcode.MaxLength = 100
            Me.columnBatchSection.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewBatchHeadRow() As BatchHeadRow
            Return CType(Me.NewRow,BatchHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BatchHeadRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BatchHeadRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BatchHeadRowChanged(Me, New BatchHeadRowChangeEvent(CType(e.Row,BatchHeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BatchHeadRowChanging(Me, New BatchHeadRowChangeEvent(CType(e.Row,BatchHeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BatchHeadRowDeleted(Me, New BatchHeadRowChangeEvent(CType(e.Row,BatchHeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BatchHeadRowDeleting(Me, New BatchHeadRowChangeEvent(CType(e.Row,BatchHeadRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveBatchHeadRow(ByVal row As BatchHeadRow)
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
            attribute2.FixedValue = "BatchHeadDataTable"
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
    Partial Public Class BranchHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of BranchHeadTblRow)
        
        Private columnBranchID As Global.System.Data.DataColumn
        
        Private columnBranchName As Global.System.Data.DataColumn
        
        Private columnBranchQty As Global.System.Data.DataColumn
        
        Private columnBranchUnit As Global.System.Data.DataColumn
        
        Private columnBranchBackColor As Global.System.Data.DataColumn
        
        Private columnBranchStkIN As Global.System.Data.DataColumn
        
        Private columnBranchStkOUT As Global.System.Data.DataColumn
        
        Private columnTotalTr As Global.System.Data.DataColumn
        
        Private columnCashTr As Global.System.Data.DataColumn
        
        Private columnBankTr As Global.System.Data.DataColumn
        
        Private columnCreditTr As Global.System.Data.DataColumn
        
        Private columnProfitTr As Global.System.Data.DataColumn
        
        Private columnBranchIsEnable As Global.System.Data.DataColumn
        
        Private columnCustomsVATPercentage As Global.System.Data.DataColumn
        
        Private columnCustomsDutyPercentage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BranchHeadTbl"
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
        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BranchNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BranchQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BranchUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BranchBackColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchBackColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property BranchStkINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchStkIN
            End Get
        End Property
        
    End Class
    
End Class
