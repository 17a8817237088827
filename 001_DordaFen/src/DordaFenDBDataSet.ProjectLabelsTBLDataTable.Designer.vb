Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectLabelsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjectLabelsTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustomerContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustomerContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustomerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustomerAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrJobLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrJobLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrReferanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrReferance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrSupervisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrSupervisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrAssignedPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrAssignedPerson
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrEstAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrEstAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustom4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property PrCustom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrCustom5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectLabelsTBLRow
            Get
                Return CType(Me.Rows(index),ProjectLabelsTBLRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddProjectLabelsTBLRow(ByVal row As ProjectLabelsTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddProjectLabelsTBLRow( _
                    ByVal PrSerialNumber As String,  _
                    ByVal PrDescription As String,  _
                    ByVal PrCustomerName As String,  _
                    ByVal PrCustomerContact As String,  _
                    ByVal PrCustomerAddress As String,  _
                    ByVal PrJobLocation As String,  _
                    ByVal PrStartDate As String,  _
                    ByVal PrEndDate As String,  _
                    ByVal PrReferance As String,  _
                    ByVal PrSupervisor As String,  _
                    ByVal PrAssignedPerson As String,  _
                    ByVal PrEstAmt As String,  _
                    ByVal PrNotes As String,  _
                    ByVal PrCustom1 As String,  _
                    ByVal PrCustom2 As String,  _
                    ByVal PrCustom3 As String,  _
                    ByVal PrCustom4 As String,  _
                    ByVal PrCustom5 As String) As ProjectLabelsTBLRow
            Dim rowProjectLabelsTBLRow As ProjectLabelsTBLRow = CType(Me.NewRow,ProjectLabelsTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrSerialNumber, PrDescription, PrCustomerName, PrCustomerContact, PrCustomerAddress, PrJobLocation, PrStartDate, PrEndDate, PrReferance, PrSupervisor, PrAssignedPerson, PrEstAmt, PrNotes, PrCustom1, PrCustom2, PrCustom3, PrCustom4, PrCustom5}
            rowProjectLabelsTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectLabelsTBLRow)
            Return rowProjectLabelsTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByPrCsID(ByVal PrCsID As Integer) As ProjectLabelsTBLRow
            Return CType(Me.Rows.Find(New Object() {PrCsID}),ProjectLabelsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectLabelsTBLDataTable = CType(MyBase.Clone,ProjectLabelsTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectLabelsTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrCsID = MyBase.Columns("PrCsID")
            Me.columnPrSerialNumber = MyBase.Columns("PrSerialNumber")
            Me.columnPrDescription = MyBase.Columns("PrDescription")
            Me.columnPrCustomerName = MyBase.Columns("PrCustomerName")
            Me.columnPrCustomerContact = MyBase.Columns("PrCustomerContact")
            Me.columnPrCustomerAddress = MyBase.Columns("PrCustomerAddress")
            Me.columnPrJobLocation = MyBase.Columns("PrJobLocation")
            Me.columnPrStartDate = MyBase.Columns("PrStartDate")
            Me.columnPrEndDate = MyBase.Columns("PrEndDate")
            Me.columnPrReferance = MyBase.Columns("PrReferance")
            Me.columnPrSupervisor = MyBase.Columns("PrSupervisor")
            Me.columnPrAssignedPerson = MyBase.Columns("PrAssignedPerson")
            Me.columnPrEstAmt = MyBase.Columns("PrEstAmt")
            Me.columnPrNotes = MyBase.Columns("PrNotes")
            Me.columnPrCustom1 = MyBase.Columns("PrCustom1")
            Me.columnPrCustom2 = MyBase.Columns("PrCustom2")
            Me.columnPrCustom3 = MyBase.Columns("PrCustom3")
            Me.columnPrCustom4 = MyBase.Columns("PrCustom4")
            Me.columnPrCustom5 = MyBase.Columns("PrCustom5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrCsID = New Global.System.Data.DataColumn("PrCsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCsID)
            Me.columnPrSerialNumber = New Global.System.Data.DataColumn("PrSerialNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrSerialNumber)
            Me.columnPrDescription = New Global.System.Data.DataColumn("PrDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrDescription)
            Me.columnPrCustomerName = New Global.System.Data.DataColumn("PrCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustomerName)
            Me.columnPrCustomerContact = New Global.System.Data.DataColumn("PrCustomerContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustomerContact)
            Me.columnPrCustomerAddress = New Global.System.Data.DataColumn("PrCustomerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustomerAddress)
            Me.columnPrJobLocation = New Global.System.Data.DataColumn("PrJobLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrJobLocation)
            Me.columnPrStartDate = New Global.System.Data.DataColumn("PrStartDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrStartDate)
            Me.columnPrEndDate = New Global.System.Data.DataColumn("PrEndDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrEndDate)
            Me.columnPrReferance = New Global.System.Data.DataColumn("PrReferance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrReferance)
            Me.columnPrSupervisor = New Global.System.Data.DataColumn("PrSupervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrSupervisor)
            Me.columnPrAssignedPerson = New Global.System.Data.DataColumn("PrAssignedPerson", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrAssignedPerson)
            Me.columnPrEstAmt = New Global.System.Data.DataColumn("PrEstAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrEstAmt)
            Me.columnPrNotes = New Global.System.Data.DataColumn("PrNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrNotes)
            Me.columnPrCustom1 = New Global.System.Data.DataColumn("PrCustom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustom1)
            Me.columnPrCustom2 = New Global.System.Data.DataColumn("PrCustom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustom2)
            Me.columnPrCustom3 = New Global.System.Data.DataColumn("PrCustom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustom3)
            Me.columnPrCustom4 = New Global.System.Data.DataColumn("PrCustom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustom4)
            Me.columnPrCustom5 = New Global.System.Data.DataColumn("PrCustom5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrCustom5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrCsID}, true))
            Me.columnPrCsID.AutoIncrement = true
            Me.columnPrCsID.AutoIncrementSeed = -1
            Me.columnPrCsID.AutoIncrementStep = -1
            Me.columnPrCsID.AllowDBNull = false
            Me.columnPrCsID.ReadOnly = true
            Me.columnPrCsID.Unique = true
            Me.columnPrSerialNumber.MaxLength = 50
            Me.columnPrDescription.MaxLength = 50
            Me.columnPrCustomerName.MaxLength = 50
            Me.columnPrCustomerContact.MaxLength = 50
            Me.columnPrCustomerAddress.MaxLength = 50
            Me.columnPrJobLocation.MaxLength = 50
            Me.columnPrStartDate.MaxLength = 50
            Me.columnPrEndDate.MaxLength = 50
            Me.columnPrReferance.MaxLength = 50
            Me.columnPrSupervisor.MaxLength = 50
            Me.columnPrAssignedPerson.MaxLength = 50
            Me.columnPrEstAmt.MaxLength = 50
            Me.columnPrNotes.MaxLength = 50
            Me.columnPrCustom1.MaxLength = 50
            Me.columnPrCustom2.MaxLength = 50
            Me.columnPrCustom3.MaxLength = 50
            Me.columnPrCustom4.MaxLength = 50
            Me.columnPrCustom5.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewProjectLabelsTBLRow() As ProjectLabelsTBLRow
            Return CType(Me.NewRow,ProjectLabelsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectLabelsTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectLabelsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectLabelsTBLRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectLabelsTBLRowChanged(Me, New ProjectLabelsTBLRowChangeEvent(CType(e.Row,ProjectLabelsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectLabelsTBLRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectLabelsTBLRowChanging(Me, New ProjectLabelsTBLRowChangeEvent(CType(e.Row,ProjectLabelsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectLabelsTBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectLabelsTBLRowDeleted(Me, New ProjectLabelsTBLRowChangeEvent(CType(e.Row,ProjectLabelsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectLabelsTBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectLabelsTBLRowDeleting(Me, New ProjectLabelsTBLRowChangeEvent(CType(e.Row,ProjectLabelsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveProjectLabelsTBLRow(ByVal row As ProjectLabelsTBLRow)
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
            attribute2.FixedValue = "ProjectLabelsTBLDataTable"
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
    
End Class
