Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaxSummaryTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TaxSummaryTBLRow)
        
        Private columnTSID As Global.System.Data.DataColumn
        
        Private columnTSBranch As Global.System.Data.DataColumn
        
        Private columnTSVoucherName As Global.System.Data.DataColumn
        
        Private columnTSVoucherType As Global.System.Data.DataColumn
        
        Private columnTSVoucherNo As Global.System.Data.DataColumn
        
        Private columnTSParty As Global.System.Data.DataColumn
        
        Private columnTSTaxNo As Global.System.Data.DataColumn
        
        Private columnTSState As Global.System.Data.DataColumn
        
        Private columnTSReference As Global.System.Data.DataColumn
        
        Private columnTSTaxClass As Global.System.Data.DataColumn
        
        Private columnTSGrossAmt As Global.System.Data.DataColumn
        
        Private columnTSDiscount As Global.System.Data.DataColumn
        
        Private columnTSTaxable As Global.System.Data.DataColumn
        
        Private columnTSVatPer As Global.System.Data.DataColumn
        
        Private columnTSVatAmt As Global.System.Data.DataColumn
        
        Private columnTSSGSTPer As Global.System.Data.DataColumn
        
        Private columnTSSGSTAmt As Global.System.Data.DataColumn
        
        Private columnTSCGSTPer As Global.System.Data.DataColumn
        
        Private columnTSCGSTAmt As Global.System.Data.DataColumn
        
        Private columnTSIGSTPer As Global.System.Data.DataColumn
        
        Private columnTSIGSTAmt As Global.System.Data.DataColumn
        
        Private columnTSCEssPer As Global.System.Data.DataColumn
        
        Private columnTSCessAmt As Global.System.Data.DataColumn
        
        Private columnTSProfitMargin As Global.System.Data.DataColumn
        
        Private columnTSProfitMarginVAT As Global.System.Data.DataColumn
        
        Private columnTSTAXTotal As Global.System.Data.DataColumn
        
        Private columnTSTransactionType As Global.System.Data.DataColumn
        
        Private columnTSBusinessType As Global.System.Data.DataColumn
        
        Private columnTSDate As Global.System.Data.DataColumn
        
        Private columnTSTaxRate As Global.System.Data.DataColumn
        
        Private columnTSQty As Global.System.Data.DataColumn
        
        Private columnTSUnit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTSID = New Global.System.Data.DataColumn("TSID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSID)
            Me.columnTSBranch = New Global.System.Data.DataColumn("TSBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSBranch)
            Me.columnTSVoucherName = New Global.System.Data.DataColumn("TSVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSVoucherName)
            Me.columnTSVoucherType = New Global.System.Data.DataColumn("TSVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSVoucherType)
            Me.columnTSVoucherNo = New Global.System.Data.DataColumn("TSVoucherNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSVoucherNo)
            Me.columnTSParty = New Global.System.Data.DataColumn("TSParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSParty)
            Me.columnTSTaxNo = New Global.System.Data.DataColumn("TSTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSTaxNo)
            Me.columnTSState = New Global.System.Data.DataColumn("TSState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSState)
            Me.columnTSReference = New Global.System.Data.DataColumn("TSReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSReference)
            Me.columnTSTaxClass = New Global.System.Data.DataColumn("TSTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSTaxClass)
            Me.columnTSGrossAmt = New Global.System.Data.DataColumn("TSGrossAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSGrossAmt)
            Me.columnTSDiscount = New Global.System.Data.DataColumn("TSDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSDiscount)
            Me.columnTSTaxable = New Global.System.Data.DataColumn("TSTaxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSTaxable)
            Me.columnTSVatPer = New Global.System.Data.DataColumn("TSVatPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSVatPer)
            Me.columnTSVatAmt = New Global.System.Data.DataColumn("TSVatAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSVatAmt)
            Me.columnTSSGSTPer = New Global.System.Data.DataColumn("TSSGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSSGSTPer)
            Me.columnTSSGSTAmt = New Global.System.Data.DataColumn("TSSGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSSGSTAmt)
            Me.columnTSCGSTPer = New Global.System.Data.DataColumn("TSCGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSCGSTPer)
            Me.columnTSCGSTAmt = New Global.System.Data.DataColumn("TSCGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSCGSTAmt)
            Me.columnTSIGSTPer = New Global.System.Data.DataColumn("TSIGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSIGSTPer)
            Me.columnTSIGSTAmt = New Global.System.Data.DataColumn("TSIGSTAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSIGSTAmt)
            Me.columnTSCEssPer = New Global.System.Data.DataColumn("TSCEssPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSCEssPer)
            Me.columnTSCessAmt = New Global.System.Data.DataColumn("TSCessAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSCessAmt)
            Me.columnTSProfitMargin = New Global.System.Data.DataColumn("TSProfitMargin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSProfitMargin)
            Me.columnTSProfitMarginVAT = New Global.System.Data.DataColumn("TSProfitMarginVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSProfitMarginVAT)
            Me.columnTSTAXTotal = New Global.System.Data.DataColumn("TSTAXTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSTAXTotal)
            Me.columnTSTransactionType = New Global.System.Data.DataColumn("TSTransactionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSTransactionType)
            Me.columnTSBusinessType = New Global.System.Data.DataColumn("TSBusinessType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSBusinessType)
            Me.columnTSDate = New Global.System.Data.DataColumn("TSDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSDate)
            Me.columnTSTaxRate = New Global.System.Data.DataColumn("TSTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSTaxRate)
            Me.columnTSQty = New Global.System.Data.DataColumn("TSQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSQty)
            Me.columnTSUnit = New Global.System.Data.DataColumn("TSUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSUnit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTSID}, true))
            Me.columnTSID.AutoIncrement = true
            Me.columnTSID.AutoIncrementSeed = -1
            Me.columnTSID.AutoIncrementStep = -1
            Me.columnTSID.AllowDBNull = false
            Me.columnTSID.ReadOnly = true
            Me.columnTSID.Unique = true
            Me.columnTSBranch.MaxLength = 50
            Me.columnTSVoucherName.MaxLength = 50
            Me.columnTSVoucherType.MaxLength = 50
            Me.columnTSParty.MaxLength = 250
            Me.columnTSTaxNo.MaxLength = 50
            Me.columnTSState.MaxLength = 100
            Me.columnTSReference.MaxLength = 2147483647
            Me.columnTSTaxClass.MaxLength = 50
            Me.columnTSTransactionType.MaxLength = 100
            Me.columnTSBusinessType.MaxLength = 100
            Me.columnTSUnit.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewTaxSummaryTBLRow() As TaxSummaryTBLRow
            Return CType(Me.NewRow,TaxSummaryTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaxSummaryTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaxSummaryTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TaxSummaryTBLRowChanged(Me, New TaxSummaryTBLRowChangeEvent(CType(e.Row,TaxSummaryTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TaxSummaryTBLRowChanging(Me, New TaxSummaryTBLRowChangeEvent(CType(e.Row,TaxSummaryTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TaxSummaryTBLRowDeleted(Me, New TaxSummaryTBLRowChangeEvent(CType(e.Row,TaxSummaryTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TaxSummaryTBLRowDeleting(Me, New TaxSummaryTBLRowChangeEvent(CType(e.Row,TaxSummaryTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveTaxSummaryTBLRow(ByVal row As TaxSummaryTBLRow)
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
            attribute2.FixedValue = "TaxSummaryTBLDataTable"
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
    Partial Public Class SMSTemplateTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of SMSTemplateTBLRow)
        
        Private columnSMSTMID As Global.System.Data.DataColumn
        
        Private columnSMSTemplateID As Global.System.Data.DataColumn
        
        Private columnSMSTemplate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SMSTemplateTBL"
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
        Public ReadOnly Property SMSTMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSTMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSTemplateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSTemplateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property SMSTemplateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMSTemplate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SMSTemplateTBLRow
            Get
                Return CType(Me.Rows(index),SMSTemplateTBLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSTemplateTBLRowChanging As SMSTemplateTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSTemplateTBLRowChanged As SMSTemplateTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSTemplateTBLRowDeleting As SMSTemplateTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event SMSTemplateTBLRowDeleted As SMSTemplateTBLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddSMSTemplateTBLRow(ByVal row As SMSTemplateTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddSMSTemplateTBLRow(ByVal SMSTemplateID As String, ByVal SMSTemplate As String) As SMSTemplateTBLRow
            Dim rowSMSTemplateTBLRow As SMSTemplateTBLRow = CType(Me.NewRow,SMSTemplateTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SMSTemplateID, SMSTemplate}
            rowSMSTemplateTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSMSTemplateTBLRow)
            Return rowSMSTemplateTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindBySMSTMID(ByVal SMSTMID As Integer) As SMSTemplateTBLRow
            Return CType(Me.Rows.Find(New Object() {SMSTMID}),SMSTemplateTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SMSTemplateTBLDataTable = CType(MyBase.Clone,SMSTemplateTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SMSTemplateTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSMSTMID = MyBase.Columns("SMSTMID")
            Me.columnSMSTemplateID = MyBase.Columns("SMSTemplateID")
            Me.columnSMSTemplate = MyBase.Columns("SMSTemplate")
        End Sub
        
    End Class
    
End Class
