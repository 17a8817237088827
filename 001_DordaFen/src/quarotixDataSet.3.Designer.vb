Partial Public Class quarotixDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LicenBank2018DataTable
        Inherits Global.System.Data.TypedTableBase(Of LicenBank2018Row)
        
        Private columnLBKey As Global.System.Data.DataColumn
        
        Private columnLBCDKey As Global.System.Data.DataColumn
        
        Private columnLBCDKeyStatus As Global.System.Data.DataColumn
        
        Private columnLBExpiryDate As Global.System.Data.DataColumn
        
        Private columnLBSoftwareName As Global.System.Data.DataColumn
        
        Private columnLBSoftPlan As Global.System.Data.DataColumn
        
        Private columnLBRegPCCode As Global.System.Data.DataColumn
        
        Private columnLBRegEmailID As Global.System.Data.DataColumn
        
        Private columnLBAutorizedDealer As Global.System.Data.DataColumn
        
        Private columnLBNotes As Global.System.Data.DataColumn
        
        Private columnLBCusT1 As Global.System.Data.DataColumn
        
        Private columnLBCusT2 As Global.System.Data.DataColumn
        
        Private columnLBCusT3 As Global.System.Data.DataColumn
        
        Private columnLBCusT4 As Global.System.Data.DataColumn
        
        Private columnLBCusT5 As Global.System.Data.DataColumn
        
        Private columnLBCusT6 As Global.System.Data.DataColumn
        
        Private columnLBCusT7 As Global.System.Data.DataColumn
        
        Private columnLBCusT8 As Global.System.Data.DataColumn
        
        Private columnLBCusT9 As Global.System.Data.DataColumn
        
        Private columnLBCusT10 As Global.System.Data.DataColumn
        
        Private columnLBCusD1 As Global.System.Data.DataColumn
        
        Private columnLBCusD2 As Global.System.Data.DataColumn
        
        Private columnLBCusD3 As Global.System.Data.DataColumn
        
        Private columnLBCusD4 As Global.System.Data.DataColumn
        
        Private columnLBCusD5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LicenBank2018"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCDKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCDKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCDKeyStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCDKeyStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBExpiryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBExpiryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBSoftwareNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBSoftwareName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBSoftPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBSoftPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBRegPCCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBRegPCCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBRegEmailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBRegEmailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBAutorizedDealerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBAutorizedDealer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusT10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LBCusD5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLBCusD5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LicenBank2018Row
            Get
                Return CType(Me.Rows(index),LicenBank2018Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LicenBank2018RowChanging As LicenBank2018RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LicenBank2018RowChanged As LicenBank2018RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LicenBank2018RowDeleting As LicenBank2018RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LicenBank2018RowDeleted As LicenBank2018RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLicenBank2018Row(ByVal row As LicenBank2018Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLicenBank2018Row(ByVal LBCDKey As String, ByVal LBCDKeyStatus As String, ByVal LBExpiryDate As Date, ByVal LBSoftwareName As String, ByVal LBSoftPlan As String, ByVal LBRegPCCode As String, ByVal LBRegEmailID As String, ByVal LBAutorizedDealer As String, ByVal LBNotes As String, ByVal LBCusT1 As String, ByVal LBCusT2 As String, ByVal LBCusT3 As String, ByVal LBCusT4 As String, ByVal LBCusT5 As String, ByVal LBCusT6 As String, ByVal LBCusT7 As String, ByVal LBCusT8 As String, ByVal LBCusT9 As String, ByVal LBCusT10 As String, ByVal LBCusD1 As Date, ByVal LBCusD2 As Date, ByVal LBCusD3 As Date, ByVal LBCusD4 As Date, ByVal LBCusD5 As Date) As LicenBank2018Row
            Dim rowLicenBank2018Row As LicenBank2018Row = CType(Me.NewRow,LicenBank2018Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, LBCDKey, LBCDKeyStatus, LBExpiryDate, LBSoftwareName, LBSoftPlan, LBRegPCCode, LBRegEmailID, LBAutorizedDealer, LBNotes, LBCusT1, LBCusT2, LBCusT3, LBCusT4, LBCusT5, LBCusT6, LBCusT7, LBCusT8, LBCusT9, LBCusT10, LBCusD1, LBCusD2, LBCusD3, LBCusD4, LBCusD5}
            rowLicenBank2018Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowLicenBank2018Row)
            Return rowLicenBank2018Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByLBKey(ByVal LBKey As Integer) As LicenBank2018Row
            Return CType(Me.Rows.Find(New Object() {LBKey}),LicenBank2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LicenBank2018DataTable = CType(MyBase.Clone,LicenBank2018DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LicenBank2018DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLBKey = MyBase.Columns("LBKey")
            Me.columnLBCDKey = MyBase.Columns("LBCDKey")
            Me.columnLBCDKeyStatus = MyBase.Columns("LBCDKeyStatus")
            Me.columnLBExpiryDate = MyBase.Columns("LBExpiryDate")
            Me.columnLBSoftwareName = MyBase.Columns("LBSoftwareName")
            Me.columnLBSoftPlan = MyBase.Columns("LBSoftPlan")
            Me.columnLBRegPCCode = MyBase.Columns("LBRegPCCode")
            Me.columnLBRegEmailID = MyBase.Columns("LBRegEmailID")
            Me.columnLBAutorizedDealer = MyBase.Columns("LBAutorizedDealer")
            Me.columnLBNotes = MyBase.Columns("LBNotes")
            Me.columnLBCusT1 = MyBase.Columns("LBCusT1")
            Me.columnLBCusT2 = MyBase.Columns("LBCusT2")
            Me.columnLBCusT3 = MyBase.Columns("LBCusT3")
            Me.columnLBCusT4 = MyBase.Columns("LBCusT4")
            Me.columnLBCusT5 = MyBase.Columns("LBCusT5")
            Me.columnLBCusT6 = MyBase.Columns("LBCusT6")
            Me.columnLBCusT7 = MyBase.Columns("LBCusT7")
            Me.columnLBCusT8 = MyBase.Columns("LBCusT8")
            Me.columnLBCusT9 = MyBase.Columns("LBCusT9")
            Me.columnLBCusT10 = MyBase.Columns("LBCusT10")
            Me.columnLBCusD1 = MyBase.Columns("LBCusD1")
            Me.columnLBCusD2 = MyBase.Columns("LBCusD2")
            Me.columnLBCusD3 = MyBase.Columns("LBCusD3")
            Me.columnLBCusD4 = MyBase.Columns("LBCusD4")
            Me.columnLBCusD5 = MyBase.Columns("LBCusD5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLBKey = New Global.System.Data.DataColumn("LBKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBKey)
            Me.columnLBCDKey = New Global.System.Data.DataColumn("LBCDKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCDKey)
            Me.columnLBCDKeyStatus = New Global.System.Data.DataColumn("LBCDKeyStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCDKeyStatus)
            Me.columnLBExpiryDate = New Global.System.Data.DataColumn("LBExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBExpiryDate)
            Me.columnLBSoftwareName = New Global.System.Data.DataColumn("LBSoftwareName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBSoftwareName)
            Me.columnLBSoftPlan = New Global.System.Data.DataColumn("LBSoftPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBSoftPlan)
            Me.columnLBRegPCCode = New Global.System.Data.DataColumn("LBRegPCCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBRegPCCode)
            Me.columnLBRegEmailID = New Global.System.Data.DataColumn("LBRegEmailID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBRegEmailID)
            Me.columnLBAutorizedDealer = New Global.System.Data.DataColumn("LBAutorizedDealer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBAutorizedDealer)
            Me.columnLBNotes = New Global.System.Data.DataColumn("LBNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBNotes)
            Me.columnLBCusT1 = New Global.System.Data.DataColumn("LBCusT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT1)
            Me.columnLBCusT2 = New Global.System.Data.DataColumn("LBCusT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT2)
            Me.columnLBCusT3 = New Global.System.Data.DataColumn("LBCusT3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT3)
            Me.columnLBCusT4 = New Global.System.Data.DataColumn("LBCusT4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT4)
            Me.columnLBCusT5 = New Global.System.Data.DataColumn("LBCusT5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT5)
            Me.columnLBCusT6 = New Global.System.Data.DataColumn("LBCusT6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT6)
            Me.columnLBCusT7 = New Global.System.Data.DataColumn("LBCusT7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT7)
            Me.columnLBCusT8 = New Global.System.Data.DataColumn("LBCusT8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT8)
            Me.columnLBCusT9 = New Global.System.Data.DataColumn("LBCusT9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT9)
            Me.columnLBCusT10 = New Global.System.Data.DataColumn("LBCusT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusT10)
            Me.columnLBCusD1 = New Global.System.Data.DataColumn("LBCusD1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD1)
            Me.columnLBCusD2 = New Global.System.Data.DataColumn("LBCusD2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD2)
            Me.columnLBCusD3 = New Global.System.Data.DataColumn("LBCusD3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD3)
            Me.columnLBCusD4 = New Global.System.Data.DataColumn("LBCusD4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD4)
            Me.columnLBCusD5 = New Global.System.Data.DataColumn("LBCusD5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLBCusD5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLBKey}, true))
            Me.columnLBKey.AutoIncrement = true
            Me.columnLBKey.AutoIncrementSeed = -1
            Me.columnLBKey.AutoIncrementStep = -1
            Me.columnLBKey.AllowDBNull = false
            Me.columnLBKey.ReadOnly = true
            Me.columnLBKey.Unique = true
            Me.columnLBCDKey.MaxLength = 2147483647
            Me.columnLBCDKeyStatus.MaxLength = 2147483647
            Me.columnLBSoftwareName.MaxLength = 2147483647
            Me.columnLBSoftPlan.MaxLength = 2147483647
            Me.columnLBRegPCCode.MaxLength = 2147483647
            Me.columnLBRegEmailID.MaxLength = 2147483647
            Me.columnLBAutorizedDealer.MaxLength = 2147483647
            Me.columnLBNotes.MaxLength = 2147483647
            Me.columnLBCusT1.MaxLength = 2147483647
            Me.columnLBCusT2.MaxLength = 2147483647
            Me.columnLBCusT3.MaxLength = 2147483647
            Me.columnLBCusT4.MaxLength = 2147483647
            Me.columnLBCusT5.MaxLength = 2147483647
            Me.columnLBCusT6.MaxLength = 2147483647
            Me.columnLBCusT7.MaxLength = 2147483647
            Me.columnLBCusT8.MaxLength = 2147483647
            Me.columnLBCusT9.MaxLength = 2147483647
            Me.columnLBCusT10.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLicenBank2018Row() As LicenBank2018Row
            Return CType(Me.NewRow,LicenBank2018Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LicenBank2018Row(builder)
        End Function
        
    End Class
    
End Class
