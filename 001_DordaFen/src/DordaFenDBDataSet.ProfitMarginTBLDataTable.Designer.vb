Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProfitMarginTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProfitMarginTBLRow)
        
        Private columnPMID As Global.System.Data.DataColumn
        
        Private columnPMDate As Global.System.Data.DataColumn
        
        Private columnPMVCType As Global.System.Data.DataColumn
        
        Private columnPMVcName As Global.System.Data.DataColumn
        
        Private columnPMVcNo As Global.System.Data.DataColumn
        
        Private columnPMBranch As Global.System.Data.DataColumn
        
        Private columnPMParty As Global.System.Data.DataColumn
        
        Private columnPMTaxNo As Global.System.Data.DataColumn
        
        Private columnPMRef As Global.System.Data.DataColumn
        
        Private columnPMProductName As Global.System.Data.DataColumn
        
        Private columnPMProductCode As Global.System.Data.DataColumn
        
        Private columnPMQty As Global.System.Data.DataColumn
        
        Private columnPMProductCostRate As Global.System.Data.DataColumn
        
        Private columnPMProductSalesPrice As Global.System.Data.DataColumn
        
        Private columnPMProfit As Global.System.Data.DataColumn
        
        Private columnPMEXCLVat As Global.System.Data.DataColumn
        
        Private columnPMVAT As Global.System.Data.DataColumn
        
        Private columnPMLineDescription As Global.System.Data.DataColumn
        
        Private columnPMNarraton As Global.System.Data.DataColumn
        
        Private columnPMFromula As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProfitMarginTBL"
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
        Public ReadOnly Property PMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMVCTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMVCType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMVcNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMVcName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMVcNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMVcNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMProductNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMProductName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMProductCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMProductCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMProductCostRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMProductCostRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMProductSalesPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMProductSalesPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMEXCLVatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMEXCLVat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMLineDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMLineDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMNarratonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMNarraton
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PMFromulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMFromula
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProfitMarginTBLRow
            Get
                Return CType(Me.Rows(index),ProfitMarginTBLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProfitMarginTBLRowChanging As ProfitMarginTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProfitMarginTBLRowChanged As ProfitMarginTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProfitMarginTBLRowDeleting As ProfitMarginTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event ProfitMarginTBLRowDeleted As ProfitMarginTBLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddProfitMarginTBLRow(ByVal row As ProfitMarginTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddProfitMarginTBLRow(ByVal PMDate As Date, ByVal PMVCType As String, ByVal PMVcName As String, ByVal PMVcNo As Integer, ByVal PMBranch As String, ByVal PMParty As String, ByVal PMTaxNo As String, ByVal PMRef As String, ByVal PMProductName As String, ByVal PMProductCode As String, ByVal PMQty As Decimal, ByVal PMProductCostRate As Decimal, ByVal PMProductSalesPrice As Decimal, ByVal PMProfit As Decimal, ByVal PMEXCLVat As Decimal, ByVal PMVAT As Decimal, ByVal PMLineDescription As String, ByVal PMNarraton As String, ByVal PMFromula As String) As ProfitMarginTBLRow
            Dim rowProfitMarginTBLRow As ProfitMarginTBLRow = CType(Me.NewRow,ProfitMarginTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PMDate, PMVCType, PMVcName, PMVcNo, PMBranch, PMParty, PMTaxNo, PMRef, PMProductName, PMProductCode, PMQty, PMProductCostRate, PMProductSalesPrice, PMProfit, PMEXCLVat, PMVAT, PMLineDescription, PMNarraton, PMFromula}
            rowProfitMarginTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProfitMarginTBLRow)
            Return rowProfitMarginTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByPMID(ByVal PMID As Integer) As ProfitMarginTBLRow
            Return CType(Me.Rows.Find(New Object() {PMID}),ProfitMarginTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProfitMarginTBLDataTable = CType(MyBase.Clone,ProfitMarginTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProfitMarginTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPMID = MyBase.Columns("PMID")
            Me.columnPMDate = MyBase.Columns("PMDate")
            Me.columnPMVCType = MyBase.Columns("PMVCType")
            Me.columnPMVcName = MyBase.Columns("PMVcName")
            Me.columnPMVcNo = MyBase.Columns("PMVcNo")
            Me.columnPMBranch = MyBase.Columns("PMBranch")
            Me.columnPMParty = MyBase.Columns("PMParty")
            Me.columnPMTaxNo = MyBase.Columns("PMTaxNo")
            Me.columnPMRef = MyBase.Columns("PMRef")
            Me.columnPMProductName = MyBase.Columns("PMProductName")
            Me.columnPMProductCode = MyBase.Columns("PMProductCode")
            Me.columnPMQty = MyBase.Columns("PMQty")
            Me.columnPMProductCostRate = MyBase.Columns("PMProductCostRate")
            Me.columnPMProductSalesPrice = MyBase.Columns("PMProductSalesPrice")
            Me.columnPMProfit = MyBase.Columns("PMProfit")
            Me.columnPMEXCLVat = MyBase.Columns("PMEXCLVat")
            Me.columnPMVAT = MyBase.Columns("PMVAT")
            Me.columnPMLineDescription = MyBase.Columns("PMLineDescription")
            Me.columnPMNarraton = MyBase.Columns("PMNarraton")
            Me.columnPMFromula = MyBase.Columns("PMFromula")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPMID = New Global.System.Data.DataColumn("PMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMID)
            Me.columnPMDate = New Global.System.Data.DataColumn("PMDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMDate)
            Me.columnPMVCType = New Global.System.Data.DataColumn("PMVCType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMVCType)
            Me.columnPMVcName = New Global.System.Data.DataColumn("PMVcName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMVcName)
            Me.columnPMVcNo = New Global.System.Data.DataColumn("PMVcNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMVcNo)
            Me.columnPMBranch = New Global.System.Data.DataColumn("PMBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMBranch)
            Me.columnPMParty = New Global.System.Data.DataColumn("PMParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMParty)
            Me.columnPMTaxNo = New Global.System.Data.DataColumn("PMTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMTaxNo)
            Me.columnPMRef = New Global.System.Data.DataColumn("PMRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMRef)
            Me.columnPMProductName = New Global.System.Data.DataColumn("PMProductName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMProductName)
            Me.columnPMProductCode = New Global.System.Data.DataColumn("PMProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMProductCode)
            Me.columnPMQty = New Global.System.Data.DataColumn("PMQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMQty)
            Me.columnPMProductCostRate = New Global.System.Data.DataColumn("PMProductCostRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMProductCostRate)
            Me.columnPMProductSalesPrice = New Global.System.Data.DataColumn("PMProductSalesPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMProductSalesPrice)
            Me.columnPMProfit = New Global.System.Data.DataColumn("PMProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMProfit)
            Me.columnPMEXCLVat = New Global.System.Data.DataColumn("PMEXCLVat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMEXCLVat)
            Me.columnPMVAT = New Global.System.Data.DataColumn("PMVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMVAT)
            Me.columnPMLineDescription = New Global.System.Data.DataColumn("PMLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMLineDescription)
            Me.columnPMNarraton = New Global.System.Data.DataColumn("PMNarraton", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMNarraton)
            Me.columnPMFromula = New Global.System.Data.DataColumn("PMFromula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMFromula)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPMID}, true))
            Me.columnPMID.AutoIncrement = true
            Me.columnPMID.AutoIncrementSeed = -1
            Me.columnPMID.AutoIncrementStep = -1
            Me.columnPMID.AllowDBNull = false
            Me.columnPMID.ReadOnly = true
            Me.columnPMID.Unique = true
            Me.columnPMVCType.MaxLength = 50
            Me.columnPMVcName.MaxLength = 50
            Me.columnPMBranch.MaxLength = 50
            Me.columnPMParty.MaxLength = 250
            Me.columnPMTaxNo.MaxLength = 50
            Me.columnPMRef.MaxLength = 2147483647
            Me.columnPMProductName.MaxLength = 2147483647
            Me.columnPMProductCode.MaxLength = 100
            Me.columnPMLineDescription.MaxLength = 2147483647
            Me.columnPMNarraton.MaxLength = 2147483647
            Me.columnPMFromula.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewProfitMarginTBLRow() As ProfitMarginTBLRow
            Return CType(Me.NewRow,ProfitMarginTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProfitMarginTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProfitMarginTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProfitMarginTBLRowChangedEvent) Is Nothing) Then
                RaiseEvent ProfitMarginTBLRowChanged(Me, New ProfitMarginTBLRowChangeEvent(CType(e.Row,ProfitMarginTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProfitMarginTBLRowChangingEvent) Is Nothing) Then
                RaiseEvent ProfitMarginTBLRowChanging(Me, New ProfitMarginTBLRowChangeEvent(CType(e.Row,ProfitMarginTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProfitMarginTBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProfitMarginTBLRowDeleted(Me, New ProfitMarginTBLRowChangeEvent(CType(e.Row,ProfitMarginTBLRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
