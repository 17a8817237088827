Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZPOSReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZPOSReportRow)
        
        Private columnZID As Global.System.Data.DataColumn
        
        Private columnZdate As Global.System.Data.DataColumn
        
        Private columnZUser As Global.System.Data.DataColumn
        
        Private columnZShift As Global.System.Data.DataColumn
        
        Private columnZOpeningCash As Global.System.Data.DataColumn
        
        Private columnZOpeningBank As Global.System.Data.DataColumn
        
        Private columnZOpeningSave As Global.System.Data.DataColumn
        
        Private columnZClosingCash As Global.System.Data.DataColumn
        
        Private columnZClosingBank As Global.System.Data.DataColumn
        
        Private columnZClosingSave As Global.System.Data.DataColumn
        
        Private columnZCashSales As Global.System.Data.DataColumn
        
        Private columnZCashReturn As Global.System.Data.DataColumn
        
        Private columnZNetCashSales As Global.System.Data.DataColumn
        
        Private columnZNetCash As Global.System.Data.DataColumn
        
        Private columnZBankSales As Global.System.Data.DataColumn
        
        Private columnZBankReturn As Global.System.Data.DataColumn
        
        Private columnZNetBankSales As Global.System.Data.DataColumn
        
        Private columnZNetBank As Global.System.Data.DataColumn
        
        Private columnZCollectionSys As Global.System.Data.DataColumn
        
        Private columnZCollectionCounted As Global.System.Data.DataColumn
        
        Private columnZVariations As Global.System.Data.DataColumn
        
        Private columnZBranch As Global.System.Data.DataColumn
        
        Private columnZOpeningTime As Global.System.Data.DataColumn
        
        Private columnZClosingTime As Global.System.Data.DataColumn
        
        Private columnZClosingdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddZPOSReportRow(ByVal row As ZPOSReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddZPOSReportRow(ByVal Zdate As Date, ByVal ZUser As String, ByVal ZShift As String, ByVal ZOpeningCash As Decimal, ByVal ZOpeningBank As Decimal, ByVal ZOpeningSave As String, ByVal ZClosingCash As Decimal, ByVal ZClosingBank As Decimal, ByVal ZClosingSave As String, ByVal ZCashSales As Decimal, ByVal ZCashReturn As Decimal, ByVal ZNetCashSales As Decimal, ByVal ZNetCash As Decimal, ByVal ZBankSales As Decimal, ByVal ZBankReturn As Decimal, ByVal ZNetBankSales As Decimal, ByVal ZNetBank As Decimal, ByVal ZCollectionSys As Decimal, ByVal ZCollectionCounted As Decimal, ByVal ZVariations As Decimal, ByVal ZBranch As String, ByVal ZOpeningTime As String, ByVal ZClosingTime As String, ByVal ZClosingdate As Date) As ZPOSReportRow
            Dim rowZPOSReportRow As ZPOSReportRow = CType(Me.NewRow,ZPOSReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Zdate, ZUser, ZShift, ZOpeningCash, ZOpeningBank, ZOpeningSave, ZClosingCash, ZClosingBank, ZClosingSave, ZCashSales, ZCashReturn, ZNetCashSales, ZNetCash, ZBankSales, ZBankReturn, ZNetBankSales, ZNetBank, ZCollectionSys, ZCollectionCounted, ZVariations, ZBranch, ZOpeningTime, ZClosingTime, ZClosingdate}
            rowZPOSReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZPOSReportRow)
            Return rowZPOSReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByZID(ByVal ZID As Integer) As ZPOSReportRow
            Return CType(Me.Rows.Find(New Object() {ZID}),ZPOSReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZPOSReportDataTable = CType(MyBase.Clone,ZPOSReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZPOSReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnZID = MyBase.Columns("ZID")
            Me.columnZdate = MyBase.Columns("Zdate")
            Me.columnZUser = MyBase.Columns("ZUser")
            Me.columnZShift = MyBase.Columns("ZShift")
            Me.columnZOpeningCash = MyBase.Columns("ZOpeningCash")
            Me.columnZOpeningBank = MyBase.Columns("ZOpeningBank")
            Me.columnZOpeningSave = MyBase.Columns("ZOpeningSave")
            Me.columnZClosingCash = MyBase.Columns("ZClosingCash")
            Me.columnZClosingBank = MyBase.Columns("ZClosingBank")
            Me.columnZClosingSave = MyBase.Columns("ZClosingSave")
            Me.columnZCashSales = MyBase.Columns("ZCashSales")
            Me.columnZCashReturn = MyBase.Columns("ZCashReturn")
            Me.columnZNetCashSales = MyBase.Columns("ZNetCashSales")
            Me.columnZNetCash = MyBase.Columns("ZNetCash")
            Me.columnZBankSales = MyBase.Columns("ZBankSales")
            Me.columnZBankReturn = MyBase.Columns("ZBankReturn")
            Me.columnZNetBankSales = MyBase.Columns("ZNetBankSales")
            Me.columnZNetBank = MyBase.Columns("ZNetBank")
            Me.columnZCollectionSys = MyBase.Columns("ZCollectionSys")
            Me.columnZCollectionCounted = MyBase.Columns("ZCollectionCounted")
            Me.columnZVariations = MyBase.Columns("ZVariations")
            Me.columnZBranch = MyBase.Columns("ZBranch")
            Me.columnZOpeningTime = MyBase.Columns("ZOpeningTime")
            Me.columnZClosingTime = MyBase.Columns("ZClosingTime")
            Me.columnZClosingdate = MyBase.Columns("ZClosingdate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnZID = New Global.System.Data.DataColumn("ZID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZID)
            Me.columnZdate = New Global.System.Data.DataColumn("Zdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZdate)
            Me.columnZUser = New Global.System.Data.DataColumn("ZUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZUser)
            Me.columnZShift = New Global.System.Data.DataColumn("ZShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZShift)
            Me.columnZOpeningCash = New Global.System.Data.DataColumn("ZOpeningCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOpeningCash)
            Me.columnZOpeningBank = New Global.System.Data.DataColumn("ZOpeningBank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOpeningBank)
            Me.columnZOpeningSave = New Global.System.Data.DataColumn("ZOpeningSave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOpeningSave)
            Me.columnZClosingCash = New Global.System.Data.DataColumn("ZClosingCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZClosingCash)
            Me.columnZClosingBank = New Global.System.Data.DataColumn("ZClosingBank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZClosingBank)
            Me.columnZClosingSave = New Global.System.Data.DataColumn("ZClosingSave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZClosingSave)
            Me.columnZCashSales = New Global.System.Data.DataColumn("ZCashSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZCashSales)
            Me.columnZCashReturn = New Global.System.Data.DataColumn("ZCashReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZCashReturn)
            Me.columnZNetCashSales = New Global.System.Data.DataColumn("ZNetCashSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZNetCashSales)
            Me.columnZNetCash = New Global.System.Data.DataColumn("ZNetCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZNetCash)
            Me.columnZBankSales = New Global.System.Data.DataColumn("ZBankSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZBankSales)
            Me.columnZBankReturn = New Global.System.Data.DataColumn("ZBankReturn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZBankReturn)
            Me.columnZNetBankSales = New Global.System.Data.DataColumn("ZNetBankSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZNetBankSales)
            Me.columnZNetBank = New Global.System.Data.DataColumn("ZNetBank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZNetBank)
            Me.columnZCollectionSys = New Global.System.Data.DataColumn("ZCollectionSys", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZCollectionSys)
            Me.columnZCollectionCounted = New Global.System.Data.DataColumn("ZCollectionCounted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZCollectionCounted)
            Me.columnZVariations = New Global.System.Data.DataColumn("ZVariations", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZVariations)
            Me.columnZBranch = New Global.System.Data.DataColumn("ZBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZBranch)
            Me.columnZOpeningTime = New Global.System.Data.DataColumn("ZOpeningTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOpeningTime)
            Me.columnZClosingTime = New Global.System.Data.DataColumn("ZClosingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZClosingTime)
            Me.columnZClosingdate = New Global.System.Data.DataColumn("ZClosingdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZClosingdate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnZID}, true))
            Me.columnZID.AutoIncrement = true
            Me.columnZID.AutoIncrementSeed = -1
            Me.columnZID.AutoIncrementStep = -1
            Me.columnZID.AllowDBNull = false
            Me.columnZID.ReadOnly = true
            Me.columnZID.Unique = true
            Me.columnZUser.MaxLength = 100
            Me.columnZShift.MaxLength = 100
            Me.columnZOpeningSave.MaxLength = 100
            Me.columnZClosingSave.MaxLength = 100
            Me.columnZBranch.MaxLength = 100
            Me.columnZOpeningTime.MaxLength = 100
            Me.columnZClosingTime.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewZPOSReportRow() As ZPOSReportRow
            Return CType(Me.NewRow,ZPOSReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZPOSReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZPOSReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ZPOSReportRowChanged(Me, New ZPOSReportRowChangeEvent(CType(e.Row,ZPOSReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ZPOSReportRowChanging(Me, New ZPOSReportRowChangeEvent(CType(e.Row,ZPOSReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ZPOSReportRowDeleted(Me, New ZPOSReportRowChangeEvent(CType(e.Row,ZPOSReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ZPOSReportRowDeleting(Me, New ZPOSReportRowChangeEvent(CType(e.Row,ZPOSReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveZPOSReportRow(ByVal row As ZPOSReportRow)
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
            attribute2.FixedValue = "ZPOSReportDataTable"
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
    Partial Public Class AlternativeItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlternativeItemsRow)
        
        Private columnAlID As Global.System.Data.DataColumn
        
        Private columnAlMasterItemCode As Global.System.Data.DataColumn
        
        Private columnAlItemCode As Global.System.Data.DataColumn
        
        Private columnAlItemName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AlternativeItems"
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
        Public ReadOnly Property AlIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AlMasterItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlMasterItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AlItemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlItemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property AlItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlItemName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlternativeItemsRow
            Get
                Return CType(Me.Rows(index),AlternativeItemsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AlternativeItemsRowChanging As AlternativeItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AlternativeItemsRowChanged As AlternativeItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AlternativeItemsRowDeleting As AlternativeItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event AlternativeItemsRowDeleted As AlternativeItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddAlternativeItemsRow(ByVal row As AlternativeItemsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
