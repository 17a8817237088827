Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgerAllMainDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerAllMainRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerAllMainRowChanging As LedgerAllMainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerAllMainRowChanged As LedgerAllMainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerAllMainRowDeleting As LedgerAllMainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerAllMainRowDeleted As LedgerAllMainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddLedgerAllMainRow(ByVal row As LedgerAllMainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddLedgerAllMainRow( _
                    ByVal LedAllDate As Date,  _
                    ByVal LedAllVoucherName As String,  _
                    ByVal LedAllUnder As String,  _
                    ByVal LedAllBranch As String,  _
                    ByVal LedAllVoucherNumber As Integer,  _
                    ByVal LedAllLedgerName As String,  _
                    ByVal Ledger2All As String,  _
                    ByVal LedAllNarration As String,  _
                    ByVal LedAllDr As Decimal,  _
                    ByVal LedAllCr As Decimal,  _
                    ByVal LedAllBalance As Decimal,  _
                    ByVal LedAllSettledAmt As Decimal,  _
                    ByVal LedAllBalanceAmt As Decimal,  _
                    ByVal LedAllStatus As String,  _
                    ByVal LedAllRefer As String,  _
                    ByVal LedAllEmployee As String,  _
                    ByVal LedAllOverdueDays As Integer) As LedgerAllMainRow
            Dim rowLedgerAllMainRow As LedgerAllMainRow = CType(Me.NewRow,LedgerAllMainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LedAllDate, LedAllVoucherName, LedAllUnder, LedAllBranch, LedAllVoucherNumber, LedAllLedgerName, Ledger2All, LedAllNarration, LedAllDr, LedAllCr, LedAllBalance, LedAllSettledAmt, LedAllBalanceAmt, LedAllStatus, LedAllRefer, LedAllEmployee, LedAllOverdueDays}
            rowLedgerAllMainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLedgerAllMainRow)
            Return rowLedgerAllMainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByLedAllID(ByVal LedAllID As Integer) As LedgerAllMainRow
            Return CType(Me.Rows.Find(New Object() {LedAllID}),LedgerAllMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LedgerAllMainDataTable = CType(MyBase.Clone,LedgerAllMainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LedgerAllMainDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLedAllID = MyBase.Columns("LedAllID")
            Me.columnLedAllDate = MyBase.Columns("LedAllDate")
            Me.columnLedAllVoucherName = MyBase.Columns("LedAllVoucherName")
            Me.columnLedAllUnder = MyBase.Columns("LedAllUnder")
            Me.columnLedAllBranch = MyBase.Columns("LedAllBranch")
            Me.columnLedAllVoucherNumber = MyBase.Columns("LedAllVoucherNumber")
            Me.columnLedAllLedgerName = MyBase.Columns("LedAllLedgerName")
            Me.columnLedger2All = MyBase.Columns("Ledger2All")
            Me.columnLedAllNarration = MyBase.Columns("LedAllNarration")
            Me.columnLedAllDr = MyBase.Columns("LedAllDr")
            Me.columnLedAllCr = MyBase.Columns("LedAllCr")
            Me.columnLedAllBalance = MyBase.Columns("LedAllBalance")
            Me.columnLedAllSettledAmt = MyBase.Columns("LedAllSettledAmt")
            Me.columnLedAllBalanceAmt = MyBase.Columns("LedAllBalanceAmt")
            Me.columnLedAllStatus = MyBase.Columns("LedAllStatus")
            Me.columnLedAllRefer = MyBase.Columns("LedAllRefer")
            Me.columnLedAllEmployee = MyBase.Columns("LedAllEmployee")
            Me.columnLedAllOverdueDays = MyBase.Columns("LedAllOverdueDays")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLedAllID = New Global.System.Data.DataColumn("LedAllID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllID)
            Me.columnLedAllDate = New Global.System.Data.DataColumn("LedAllDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllDate)
            Me.columnLedAllVoucherName = New Global.System.Data.DataColumn("LedAllVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllVoucherName)
            Me.columnLedAllUnder = New Global.System.Data.DataColumn("LedAllUnder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllUnder)
            Me.columnLedAllBranch = New Global.System.Data.DataColumn("LedAllBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllBranch)
            Me.columnLedAllVoucherNumber = New Global.System.Data.DataColumn("LedAllVoucherNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllVoucherNumber)
            Me.columnLedAllLedgerName = New Global.System.Data.DataColumn("LedAllLedgerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllLedgerName)
            Me.columnLedger2All = New Global.System.Data.DataColumn("Ledger2All", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedger2All)
            Me.columnLedAllNarration = New Global.System.Data.DataColumn("LedAllNarration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllNarration)
            Me.columnLedAllDr = New Global.System.Data.DataColumn("LedAllDr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllDr)
            Me.columnLedAllCr = New Global.System.Data.DataColumn("LedAllCr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllCr)
            Me.columnLedAllBalance = New Global.System.Data.DataColumn("LedAllBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllBalance)
            Me.columnLedAllSettledAmt = New Global.System.Data.DataColumn("LedAllSettledAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllSettledAmt)
            Me.columnLedAllBalanceAmt = New Global.System.Data.DataColumn("LedAllBalanceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllBalanceAmt)
            Me.columnLedAllStatus = New Global.System.Data.DataColumn("LedAllStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllStatus)
            Me.columnLedAllRefer = New Global.System.Data.DataColumn("LedAllRefer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllRefer)
            Me.columnLedAllEmployee = New Global.System.Data.DataColumn("LedAllEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllEmployee)
            Me.columnLedAllOverdueDays = New Global.System.Data.DataColumn("LedAllOverdueDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedAllOverdueDays)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedAllID}, true))
            Me.columnLedAllID.AutoIncrement = true
            Me.columnLedAllID.AutoIncrementSeed = -1
            Me.columnLedAllID.AutoIncrementStep = -1
            Me.columnLedAllID.AllowDBNull = false
            Me.columnLedAllID.ReadOnly = true
            Me.columnLedAllID.Unique = true
            Me.columnLedAllVoucherName.MaxLength = 50
            Me.columnLedAllUnder.MaxLength = 50
            Me.columnLedAllBranch.MaxLength = 50
            Me.columnLedAllLedgerName.MaxLength = 250
            Me.columnLedger2All.MaxLength = 250
            Me.columnLedAllNarration.MaxLength = 2147483647
            Me.columnLedAllStatus.MaxLength = 50
            Me.columnLedAllRefer.MaxLength = 2147483647
            Me.columnLedAllEmployee.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewLedgerAllMainRow() As LedgerAllMainRow
            Return CType(Me.NewRow,LedgerAllMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LedgerAllMainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LedgerAllMainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LedgerAllMainRowChanged(Me, New LedgerAllMainRowChangeEvent(CType(e.Row,LedgerAllMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LedgerAllMainRowChanging(Me, New LedgerAllMainRowChangeEvent(CType(e.Row,LedgerAllMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LedgerAllMainRowDeleted(Me, New LedgerAllMainRowChangeEvent(CType(e.Row,LedgerAllMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LedgerAllMainRowDeleting(Me, New LedgerAllMainRowChangeEvent(CType(e.Row,LedgerAllMainRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveLedgerAllMainRow(ByVal row As LedgerAllMainRow)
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
            attribute2.FixedValue = "LedgerAllMainDataTable"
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
    Partial Public Class VCRefHeadDataTable
        Inherits Global.System.Data.TypedTableBase(Of VCRefHeadRow)
        
        Private columnVRID As Global.System.Data.DataColumn
        
        Private columnHRef1 As Global.System.Data.DataColumn
        
        Private columnHRef2 As Global.System.Data.DataColumn
        
        Private columnHRef3 As Global.System.Data.DataColumn
        
        Private columnHRef4 As Global.System.Data.DataColumn
        
        Private columnHRef5 As Global.System.Data.DataColumn
        
        Private columnHRef6 As Global.System.Data.DataColumn
        
        Private columnHRef7 As Global.System.Data.DataColumn
        
        Private columnHRef8 As Global.System.Data.DataColumn
        
        Private columnHRef9 As Global.System.Data.DataColumn
        
        Private columnHRef10 As Global.System.Data.DataColumn
        
        Private columnRefVoucher As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VCRefHead"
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
        Public ReadOnly Property VRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property HRef10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHRef10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property RefVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefVoucher
            End Get
        End Property
        
    End Class
    
End Class
