Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemGroupTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemGroupTblRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ItemGroupTblRowChanged As ItemGroupTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ItemGroupTblRowDeleting As ItemGroupTblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ItemGroupTblRowDeleted As ItemGroupTblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddItemGroupTblRow(ByVal row As ItemGroupTblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddItemGroupTblRow(ByVal GPItemName As String, ByVal GPItemCode As String, ByVal GPQty As Decimal, ByVal GPUnit As String, ByVal GPRate As Decimal, ByVal BPMainItemCode As String, ByVal TotalRate As Decimal) As ItemGroupTblRow
            Dim rowItemGroupTblRow As ItemGroupTblRow = CType(Me.NewRow,ItemGroupTblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, GPItemName, GPItemCode, GPQty, GPUnit, GPRate, BPMainItemCode, TotalRate}
            rowItemGroupTblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemGroupTblRow)
            Return rowItemGroupTblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByGRPID(ByVal GRPID As Integer) As ItemGroupTblRow
            Return CType(Me.Rows.Find(New Object() {GRPID}),ItemGroupTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemGroupTblDataTable = CType(MyBase.Clone,ItemGroupTblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemGroupTblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGRPID = MyBase.Columns("GRPID")
            Me.columnGPItemName = MyBase.Columns("GPItemName")
            Me.columnGPItemCode = MyBase.Columns("GPItemCode")
            Me.columnGPQty = MyBase.Columns("GPQty")
            Me.columnGPUnit = MyBase.Columns("GPUnit")
            Me.columnGPRate = MyBase.Columns("GPRate")
            Me.columnBPMainItemCode = MyBase.Columns("BPMainItemCode")
            Me.columnTotalRate = MyBase.Columns("TotalRate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGRPID = New Global.System.Data.DataColumn("GRPID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRPID)
            Me.columnGPItemName = New Global.System.Data.DataColumn("GPItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPItemName)
            Me.columnGPItemCode = New Global.System.Data.DataColumn("GPItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPItemCode)
            Me.columnGPQty = New Global.System.Data.DataColumn("GPQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPQty)
            Me.columnGPUnit = New Global.System.Data.DataColumn("GPUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPUnit)
            Me.columnGPRate = New Global.System.Data.DataColumn("GPRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGPRate)
            Me.columnBPMainItemCode = New Global.System.Data.DataColumn("BPMainItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBPMainItemCode)
            Me.columnTotalRate = New Global.System.Data.DataColumn("TotalRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGRPID}, true))
            Me.columnGRPID.AutoIncrement = true
            Me.columnGRPID.AutoIncrementSeed = -1
            Me.columnGRPID.AutoIncrementStep = -1
            Me.columnGRPID.AllowDBNull = false
            Me.columnGRPID.ReadOnly = true
            Me.columnGRPID.Unique = true
            Me.columnGPItemName.MaxLength = 2147483647
            Me.columnGPItemCode.MaxLength = 100
            Me.columnGPUnit.MaxLength = 50
            Me.columnBPMainItemCode.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewItemGroupTblRow() As ItemGroupTblRow
            Return CType(Me.NewRow,ItemGroupTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemGroupTblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemGroupTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ItemGroupTblRowChangedEvent) Is Nothing) Then
                RaiseEvent ItemGroupTblRowChanged(Me, New ItemGroupTblRowChangeEvent(CType(e.Row,ItemGroupTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ItemGroupTblRowChangingEvent) Is Nothing) Then
                RaiseEvent ItemGroupTblRowChanging(Me, New ItemGroupTblRowChangeEvent(CType(e.Row,ItemGroupTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ItemGroupTblRowDeletedEvent) Is Nothing) Then
                RaiseEvent ItemGroupTblRowDeleted(Me, New ItemGroupTblRowChangeEvent(CType(e.Row,ItemGroupTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ItemGroupTblRowDeletingEvent) Is Nothing) Then
                RaiseEvent ItemGroupTblRowDeleting(Me, New ItemGroupTblRowChangeEvent(CType(e.Row,ItemGroupTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveItemGroupTblRow(ByVal row As ItemGroupTblRow)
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
            attribute2.FixedValue = "ItemGroupTblDataTable"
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
    Partial Public Class ItemHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of ItemHeadTblRow)
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnItemNameOthLang As Global.System.Data.DataColumn
        
        Private columnItemCode As Global.System.Data.DataColumn
        
        Private columnItemBarcode As Global.System.Data.DataColumn
        
        Private columnItemMode As Global.System.Data.DataColumn
        
        Private columnItemUnit As Global.System.Data.DataColumn
        
        Private columnItemUnitConv As Global.System.Data.DataColumn
        
        Private columnItemCategory As Global.System.Data.DataColumn
        
        Private columnItemManufacturer As Global.System.Data.DataColumn
        
        Private columnItemRack As Global.System.Data.DataColumn
        
        Private columnItemCostRate As Global.System.Data.DataColumn
        
        Private columnItemSaleRate As Global.System.Data.DataColumn
        
        Private columnItemWholesaleRate As Global.System.Data.DataColumn
        
        Private columnItemMRPRate As Global.System.Data.DataColumn
        
        Private columnItemTAXClass As Global.System.Data.DataColumn
        
        Private columnItemTotalVatPer As Global.System.Data.DataColumn
        
        Private columnItemPurchaseVatPer As Global.System.Data.DataColumn
        
        Private columnItemSalesVatPer As Global.System.Data.DataColumn
        
        Private columnItemSGSTPer As Global.System.Data.DataColumn
        
        Private columnItemCGSTPer As Global.System.Data.DataColumn
        
        Private columnItemIGSTPer As Global.System.Data.DataColumn
        
        Private columnItemCESSPer As Global.System.Data.DataColumn
        
        Private columnItemImage As Global.System.Data.DataColumn
        
        Private columnItemDescription As Global.System.Data.DataColumn
        
        Private columnItemReOrderLevel As Global.System.Data.DataColumn
        
        Private columnItemDeActive As Global.System.Data.DataColumn
        
        Private columnItemDiscountPer As Global.System.Data.DataColumn
        
        Private columnItemFollowUp As Global.System.Data.DataColumn
        
        Private columnItemBatchStatus As Global.System.Data.DataColumn
        
        Private columnItemAvailableQty As Global.System.Data.DataColumn
        
        Private columnItemStockValue As Global.System.Data.DataColumn
        
        Private columnItemWarranty As Global.System.Data.DataColumn
        
        Private columnItemCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnItemMinMaxStatus As Global.System.Data.DataColumn
        
        Private columnItemMinRate As Global.System.Data.DataColumn
        
        Private columnItemMaxRate As Global.System.Data.DataColumn
        
        Private columnReOrderCalc As Global.System.Data.DataColumn
        
        Private columnStockIN As Global.System.Data.DataColumn
        
        Private columnStockOUT As Global.System.Data.DataColumn
        
        Private columnItemSection As Global.System.Data.DataColumn
        
        Private columnItemServiceReminder As Global.System.Data.DataColumn
        
        Private columnItemServiceRemindDays As Global.System.Data.DataColumn
        
        Private columnItemDueTittle As Global.System.Data.DataColumn
        
        Private columnPriceList01 As Global.System.Data.DataColumn
        
        Private columnPriceList02 As Global.System.Data.DataColumn
        
        Private columnPriceList03 As Global.System.Data.DataColumn
        
        Private columnPriceList04 As Global.System.Data.DataColumn
        
        Private columnPriceList05 As Global.System.Data.DataColumn
        
        Private columnItemRetailPlusTax As Global.System.Data.DataColumn
        
        Private columnItemContinuation As Global.System.Data.DataColumn
        
        Private columnProductionDate As Global.System.Data.DataColumn
        
        Private columnExpiryDate As Global.System.Data.DataColumn
        
        Private columnItemAddons As Global.System.Data.DataColumn
        
        Private columnItemAnywareSearch As Global.System.Data.DataColumn
        
        Private columnItemSupplier As Global.System.Data.DataColumn
        
        Private columnItemRebatePer As Global.System.Data.DataColumn
        
        Private columnItemLastCost As Global.System.Data.DataColumn
        
        Private columnItemAverageCost As Global.System.Data.DataColumn
        
        Private columnItemLandingCost As Global.System.Data.DataColumn
        
        Private columnFakeCost As Global.System.Data.DataColumn
        
        Private columnItemSort As Global.System.Data.DataColumn
        
        Private columnOpeningInQty As Global.System.Data.DataColumn
        
        Private columnOpeningOutQty As Global.System.Data.DataColumn
        
        Private columnOpeningQty As Global.System.Data.DataColumn
        
        Private columnOpeningInValue As Global.System.Data.DataColumn
        
        Private columnOpeningOutValue As Global.System.Data.DataColumn
        
        Private columnOpeningValue As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodInQty As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodOutQty As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodQty As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodInValue As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodOutValue As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodValue As Global.System.Data.DataColumn
        
        Private columnTotalInQty As Global.System.Data.DataColumn
        
        Private columnTotalOutQty As Global.System.Data.DataColumn
        
        Private columnTotalQty As Global.System.Data.DataColumn
        
        Private columnTotalInValue As Global.System.Data.DataColumn
        
        Private columnTotalOutValue As Global.System.Data.DataColumn
        
        Private columnTotalValue As Global.System.Data.DataColumn
        
        Private columnOpeningPendingInQty As Global.System.Data.DataColumn
        
        Private columnOpeningPendingOutQty As Global.System.Data.DataColumn
        
        Private columnOpeningPendingQty As Global.System.Data.DataColumn
        
        Private columnOpeningPendingInValue As Global.System.Data.DataColumn
        
        Private columnOpeningPendingOutValue As Global.System.Data.DataColumn
        
        Private columnOpeningPendingValue As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodPendingInQty As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodPendingOutQty As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodPendingQty As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodPendingInValue As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodPendingOutValue As Global.System.Data.DataColumn
        
        Private columnCurrentPeriodPendingValue As Global.System.Data.DataColumn
        
        Private columnTotalPendingInQty As Global.System.Data.DataColumn
        
        Private columnTotalPendingOutQty As Global.System.Data.DataColumn
        
        Private columnTotalPendingQty As Global.System.Data.DataColumn
        
        Private columnTotalPendingInValue As Global.System.Data.DataColumn
        
        Private columnTotalPendingOutValue As Global.System.Data.DataColumn
        
        Private columnTotalPendingValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItemHeadTbl"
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
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemNameOthLangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNameOthLang
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemUnitConvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnitConv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemRackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemRack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemCostRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCostRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ItemSaleRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemSaleRate
            End Get
        End Property
        
    End Class
    
End Class
