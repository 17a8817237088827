Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PayRollDataTable
        Inherits Global.System.Data.TypedTableBase(Of PayRollRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event PayRollRowDeleting As PayRollRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event PayRollRowDeleted As PayRollRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddPayRollRow(ByVal row As PayRollRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddPayRollRow( _
                    ByVal EmpName As String,  _
                    ByVal EmpID As String,  _
                    ByVal EmpFingerID As String,  _
                    ByVal EmpRetinaID As String,  _
                    ByVal EmpDate As Date,  _
                    ByVal EmpCheckIN As System.TimeSpan,  _
                    ByVal EmpCheckOut As System.TimeSpan,  _
                    ByVal DutyTimeStart As System.TimeSpan,  _
                    ByVal DutyTimeEnd As System.TimeSpan,  _
                    ByVal DutyTime As String,  _
                    ByVal SalaryAmt As Decimal,  _
                    ByVal OverTimeAmt As Decimal,  _
                    ByVal DiductionLate As Decimal,  _
                    ByVal DiductionOff As Decimal,  _
                    ByVal OffDay As String,  _
                    ByVal VocationDateFrm As Date,  _
                    ByVal VocationDateTo As Date) As PayRollRow
            Dim rowPayRollRow As PayRollRow = CType(Me.NewRow,PayRollRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EmpName, EmpID, EmpFingerID, EmpRetinaID, EmpDate, EmpCheckIN, EmpCheckOut, DutyTimeStart, DutyTimeEnd, DutyTime, SalaryAmt, OverTimeAmt, DiductionLate, DiductionOff, OffDay, VocationDateFrm, VocationDateTo}
            rowPayRollRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPayRollRow)
            Return rowPayRollRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByPayID(ByVal PayID As Integer) As PayRollRow
            Return CType(Me.Rows.Find(New Object() {PayID}),PayRollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PayRollDataTable = CType(MyBase.Clone,PayRollDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PayRollDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPayID = MyBase.Columns("PayID")
            Me.columnEmpName = MyBase.Columns("EmpName")
            Me.columnEmpID = MyBase.Columns("EmpID")
            Me.columnEmpFingerID = MyBase.Columns("EmpFingerID")
            Me.columnEmpRetinaID = MyBase.Columns("EmpRetinaID")
            Me.columnEmpDate = MyBase.Columns("EmpDate")
            Me.columnEmpCheckIN = MyBase.Columns("EmpCheckIN")
            Me.columnEmpCheckOut = MyBase.Columns("EmpCheckOut")
            Me.columnDutyTimeStart = MyBase.Columns("DutyTimeStart")
            Me.columnDutyTimeEnd = MyBase.Columns("DutyTimeEnd")
            Me.columnDutyTime = MyBase.Columns("DutyTime")
            Me.columnSalaryAmt = MyBase.Columns("SalaryAmt")
            Me.columnOverTimeAmt = MyBase.Columns("OverTimeAmt")
            Me.columnDiductionLate = MyBase.Columns("DiductionLate")
            Me.columnDiductionOff = MyBase.Columns("DiductionOff")
            Me.columnOffDay = MyBase.Columns("OffDay")
            Me.columnVocationDateFrm = MyBase.Columns("VocationDateFrm")
            Me.columnVocationDateTo = MyBase.Columns("VocationDateTo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPayID = New Global.System.Data.DataColumn("PayID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayID)
            Me.columnEmpName = New Global.System.Data.DataColumn("EmpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpName)
            Me.columnEmpID = New Global.System.Data.DataColumn("EmpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpID)
            Me.columnEmpFingerID = New Global.System.Data.DataColumn("EmpFingerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpFingerID)
            Me.columnEmpRetinaID = New Global.System.Data.DataColumn("EmpRetinaID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpRetinaID)
            Me.columnEmpDate = New Global.System.Data.DataColumn("EmpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpDate)
            Me.columnEmpCheckIN = New Global.System.Data.DataColumn("EmpCheckIN", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpCheckIN)
            Me.columnEmpCheckOut = New Global.System.Data.DataColumn("EmpCheckOut", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpCheckOut)
            Me.columnDutyTimeStart = New Global.System.Data.DataColumn("DutyTimeStart", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyTimeStart)
            Me.columnDutyTimeEnd = New Global.System.Data.DataColumn("DutyTimeEnd", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyTimeEnd)
            Me.columnDutyTime = New Global.System.Data.DataColumn("DutyTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyTime)
            Me.columnSalaryAmt = New Global.System.Data.DataColumn("SalaryAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryAmt)
            Me.columnOverTimeAmt = New Global.System.Data.DataColumn("OverTimeAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverTimeAmt)
            Me.columnDiductionLate = New Global.System.Data.DataColumn("DiductionLate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiductionLate)
            Me.columnDiductionOff = New Global.System.Data.DataColumn("DiductionOff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiductionOff)
            Me.columnOffDay = New Global.System.Data.DataColumn("OffDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffDay)
            Me.columnVocationDateFrm = New Global.System.Data.DataColumn("VocationDateFrm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVocationDateFrm)
            Me.columnVocationDateTo = New Global.System.Data.DataColumn("VocationDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVocationDateTo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPayID}, true))
            Me.columnPayID.AutoIncrement = true
            Me.columnPayID.AutoIncrementSeed = -1
            Me.columnPayID.AutoIncrementStep = -1
            Me.columnPayID.AllowDBNull = false
            Me.columnPayID.ReadOnly = true
            Me.columnPayID.Unique = true
            Me.columnEmpName.MaxLength = 50
            Me.columnEmpID.MaxLength = 50
            Me.columnEmpFingerID.MaxLength = 2147483647
            Me.columnEmpRetinaID.MaxLength = 2147483647
            Me.columnDutyTime.MaxLength = 50
            Me.columnOffDay.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewPayRollRow() As PayRollRow
            Return CType(Me.NewRow,PayRollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PayRollRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PayRollRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PayRollRowChangedEvent) Is Nothing) Then
                RaiseEvent PayRollRowChanged(Me, New PayRollRowChangeEvent(CType(e.Row,PayRollRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PayRollRowChangingEvent) Is Nothing) Then
                RaiseEvent PayRollRowChanging(Me, New PayRollRowChangeEvent(CType(e.Row,PayRollRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PayRollRowDeletedEvent) Is Nothing) Then
                RaiseEvent PayRollRowDeleted(Me, New PayRollRowChangeEvent(CType(e.Row,PayRollRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PayRollRowDeletingEvent) Is Nothing) Then
                RaiseEvent PayRollRowDeleting(Me, New PayRollRowChangeEvent(CType(e.Row,PayRollRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemovePayRollRow(ByVal row As PayRollRow)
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
            attribute2.FixedValue = "PayRollDataTable"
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
    Partial Public Class ProjectHeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjectHeadRow)
        
        Private columnJobID As Global.System.Data.DataColumn
        
        Private columnProjectDescription As Global.System.Data.DataColumn
        
        Private columnProjectCustomer As Global.System.Data.DataColumn
        
        Private columnProjectCustomerAddress As Global.System.Data.DataColumn
        
        Private columnProjectCustomerMobile As Global.System.Data.DataColumn
        
        Private columnProjectLocation As Global.System.Data.DataColumn
        
        Private columnProjectStartDate As Global.System.Data.DataColumn
        
        Private columnProjectEndDate As Global.System.Data.DataColumn
        
        Private columnProjectActulDate As Global.System.Data.DataColumn
        
        Private columnProjectStatus As Global.System.Data.DataColumn
        
        Private columnProjectEstimatedAmount As Global.System.Data.DataColumn
        
        Private columnProjectActualAmount As Global.System.Data.DataColumn
        
        Private columnProjectCost As Global.System.Data.DataColumn
        
        Private columnProjectTaxClass As Global.System.Data.DataColumn
        
        Private columnProjectTaxPer As Global.System.Data.DataColumn
        
        Private columnProjectCollectedAmount As Global.System.Data.DataColumn
        
        Private columnProjectBalanceAmount As Global.System.Data.DataColumn
        
        Private columnProjectSupervaisor As Global.System.Data.DataColumn
        
        Private columnProjectReference As Global.System.Data.DataColumn
        
        Private columnProjectDetails As Global.System.Data.DataColumn
        
        Private columnProjectFinishedInv As Global.System.Data.DataColumn
        
        Private columnProjectInvDate As Global.System.Data.DataColumn
        
        Private columnProjectProfit As Global.System.Data.DataColumn
        
        Private columnFinishedPer As Global.System.Data.DataColumn
        
        Private columnProjBranch As Global.System.Data.DataColumn
        
        Private columnProjVcNo As Global.System.Data.DataColumn
        
        Private columnProjectAssignedPersons As Global.System.Data.DataColumn
        
        Private columnProjectCashINVAmt As Global.System.Data.DataColumn
        
        Private columnProjectBankINVAmt As Global.System.Data.DataColumn
        
        Private columnProjectReceiptAmt As Global.System.Data.DataColumn
        
        Private columnProjectCustom1 As Global.System.Data.DataColumn
        
        Private columnProjectCustom2 As Global.System.Data.DataColumn
        
        Private columnProjectCustom3 As Global.System.Data.DataColumn
        
        Private columnProjectCustom4 As Global.System.Data.DataColumn
        
        Private columnProjectCustom5 As Global.System.Data.DataColumn
        
        Private columnProjectRefNo As Global.System.Data.DataColumn
        
        Private columnDateModified As Global.System.Data.DataColumn
        
        Private columnProjectWIPCategory As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectHead"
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
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustomer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustomerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustomerAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCustomerMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCustomerMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectActulDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectActulDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectEstimatedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectEstimatedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectActualAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectActualAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectTaxClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectTaxClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectTaxPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectCollectedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectCollectedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectBalanceAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectBalanceAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectSupervaisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectSupervaisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectFinishedInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectFinishedInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property ProjectInvDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectInvDate
            End Get
        End Property
        
    End Class
    
End Class
