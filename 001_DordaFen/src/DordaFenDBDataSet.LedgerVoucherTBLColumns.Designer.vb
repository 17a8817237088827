Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LedgerMainTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerMainTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLedID = New Global.System.Data.DataColumn("LedID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedID)
            Me.columnLedVoucherName = New Global.System.Data.DataColumn("LedVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedVoucherName)
            Me.columnLedVoucherType = New Global.System.Data.DataColumn("LedVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedVoucherType)
            Me.columnLedBranch = New Global.System.Data.DataColumn("LedBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedBranch)
            Me.columnLedDate = New Global.System.Data.DataColumn("LedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDate)
            Me.columnLedVoucherNumber = New Global.System.Data.DataColumn("LedVoucherNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedVoucherNumber)
            Me.columnLedSNo = New Global.System.Data.DataColumn("LedSNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSNo)
            Me.columnLedLedgerName = New Global.System.Data.DataColumn("LedLedgerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedLedgerName)
            Me.columnLedDr = New Global.System.Data.DataColumn("LedDr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDr)
            Me.columnLedCr = New Global.System.Data.DataColumn("LedCr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedCr)
            Me.columnLedBalance = New Global.System.Data.DataColumn("LedBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedBalance)
            Me.columnLedNarration = New Global.System.Data.DataColumn("LedNarration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedNarration)
            Me.columnLedInwords = New Global.System.Data.DataColumn("LedInwords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedInwords)
            Me.columnLedGroup = New Global.System.Data.DataColumn("LedGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedGroup)
            Me.columnLedUnder = New Global.System.Data.DataColumn("LedUnder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedUnder)
            Me.columnLedSettledAmt = New Global.System.Data.DataColumn("LedSettledAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSettledAmt)
            Me.columnLedBalanceAmt = New Global.System.Data.DataColumn("LedBalanceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedBalanceAmt)
            Me.columnLedStatus = New Global.System.Data.DataColumn("LedStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedStatus)
            Me.columnLedUser = New Global.System.Data.DataColumn("LedUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedUser)
            Me.columnLedBank = New Global.System.Data.DataColumn("LedBank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedBank)
            Me.columnLedChqNo = New Global.System.Data.DataColumn("LedChqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedChqNo)
            Me.columnLedChqDate = New Global.System.Data.DataColumn("LedChqDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedChqDate)
            Me.columnLedReconDate = New Global.System.Data.DataColumn("LedReconDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedReconDate)
            Me.columnLedReconStatus = New Global.System.Data.DataColumn("LedReconStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedReconStatus)
            Me.columnLedReconDescription = New Global.System.Data.DataColumn("LedReconDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedReconDescription)
            Me.columnLedIdendify = New Global.System.Data.DataColumn("LedIdendify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedIdendify)
            Me.columnLedger2 = New Global.System.Data.DataColumn("Ledger2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedger2)
            Me.columnSettledVoucher = New Global.System.Data.DataColumn("SettledVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettledVoucher)
            Me.columnSettledVoucherNo = New Global.System.Data.DataColumn("SettledVoucherNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettledVoucherNo)
            Me.columnLedEmployee = New Global.System.Data.DataColumn("LedEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedEmployee)
            Me.columnLedOverdueDays = New Global.System.Data.DataColumn("LedOverdueDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedOverdueDays)
            Me.columnLedDueDate = New Global.System.Data.DataColumn("LedDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedDueDate)
            Me.columnSourceBranch = New Global.System.Data.DataColumn("SourceBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceBranch)
            Me.columnDestinationBranch = New Global.System.Data.DataColumn("DestinationBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinationBranch)
            Me.columnProjectOrWIPRef = New Global.System.Data.DataColumn("ProjectOrWIPRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectOrWIPRef)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedID}, true))
            Me.columnLedID.AutoIncrement = true
            Me.columnLedID.AutoIncrementSeed = -1
            Me.columnLedID.AutoIncrementStep = -1
            Me.columnLedID.AllowDBNull = false
            Me.columnLedID.ReadOnly = true
            Me.columnLedID.Unique = true
            Me.columnLedVoucherName.MaxLength = 50
            Me.columnLedVoucherType.MaxLength = 50
            Me.columnLedBranch.MaxLength = 50
            Me.columnLedLedgerName.MaxLength = 250
            Me.columnLedNarration.MaxLength = 2147483647
            Me.columnLedInwords.MaxLength = 2147483647
            Me.columnLedGroup.MaxLength = 50
            Me.columnLedUnder.MaxLength = 50
            Me.columnLedStatus.MaxLength = 50
            Me.columnLedUser.MaxLength = 50
            Me.columnLedBank.MaxLength = 50
            Me.columnLedChqNo.MaxLength = 2147483647
            Me.columnLedReconStatus.MaxLength = 50
            Me.columnLedReconDescription.MaxLength = 2147483647
            Me.columnLedIdendify.MaxLength = 50
            Me.columnLedger2.MaxLength = 250
            Me.columnSettledVoucher.MaxLength = 150
            Me.columnLedEmployee.MaxLength = 250
            Me.columnSourceBranch.MaxLength = 50
            Me.columnDestinationBranch.MaxLength = 50
            Me.columnProjectOrWIPRef.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewLedgerMainTBLRow() As LedgerMainTBLRow
            Return CType(Me.NewRow,LedgerMainTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LedgerMainTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LedgerMainTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LedgerMainTBLRowChangedEvent) Is Nothing) Then
                RaiseEvent LedgerMainTBLRowChanged(Me, New LedgerMainTBLRowChangeEvent(CType(e.Row,LedgerMainTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LedgerMainTBLRowChangingEvent) Is Nothing) Then
                RaiseEvent LedgerMainTBLRowChanging(Me, New LedgerMainTBLRowChangeEvent(CType(e.Row,LedgerMainTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LedgerMainTBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent LedgerMainTBLRowDeleted(Me, New LedgerMainTBLRowChangeEvent(CType(e.Row,LedgerMainTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LedgerMainTBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent LedgerMainTBLRowDeleting(Me, New LedgerMainTBLRowChangeEvent(CType(e.Row,LedgerMainTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveLedgerMainTBLRow(ByVal row As LedgerMainTBLRow)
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
            attribute2.FixedValue = "LedgerMainTBLDataTable"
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
    Partial Public Class LedgerVoucherTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerVoucherTBLRow)
        
        Private columnLedSinID As Global.System.Data.DataColumn
        
        Private columnLedSinVoucherName As Global.System.Data.DataColumn
        
        Private columnLedSinVoucherType As Global.System.Data.DataColumn
        
        Private columnLedSinBranch As Global.System.Data.DataColumn
        
        Private columnLedSinVoucherNo As Global.System.Data.DataColumn
        
        Private columnLedSinVoucherDate As Global.System.Data.DataColumn
        
        Private columnLedSinPosingDate As Global.System.Data.DataColumn
        
        Private columnLedSinSno As Global.System.Data.DataColumn
        
        Private columnLedSinDebitLedger As Global.System.Data.DataColumn
        
        Private columnLedSinCreditLedger As Global.System.Data.DataColumn
        
        Private columnLedSinGroup As Global.System.Data.DataColumn
        
        Private columnLedSinUnder As Global.System.Data.DataColumn
        
        Private columnLedSinNarration As Global.System.Data.DataColumn
        
        Private columnLedSinAmount As Global.System.Data.DataColumn
        
        Private columnLedSinInwords As Global.System.Data.DataColumn
        
        Private columnLedSinUser As Global.System.Data.DataColumn
        
        Private columnLedSingGroupLed2 As Global.System.Data.DataColumn
        
        Private columnLedSingUnderLed2 As Global.System.Data.DataColumn
        
        Private columnLedSingChqNo As Global.System.Data.DataColumn
        
        Private columnLedSingParty As Global.System.Data.DataColumn
        
        Private columnLedSingTaxNo As Global.System.Data.DataColumn
        
        Private columnLedSingGrandTotal As Global.System.Data.DataColumn
        
        Private columnLedSingTaxPer As Global.System.Data.DataColumn
        
        Private columnLedSingTaxAmount As Global.System.Data.DataColumn
        
        Private columnLedSingProjectRef As Global.System.Data.DataColumn
        
        Private columnLedTAXCatShortNo As Global.System.Data.DataColumn
        
        Private columnLedPaymentStatus As Global.System.Data.DataColumn
        
        Private columnLedSinDateTime As Global.System.Data.DataColumn
        
        Private columnLedSinEmployee As Global.System.Data.DataColumn
        
        Private columnLedSinExtraAccCalc As Global.System.Data.DataColumn
        
        Private columnLedSinAct As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LedgerVoucherTBL"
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
        Public ReadOnly Property LedSinIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinVoucherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinVoucherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinVoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinVoucherNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinVoucherDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinVoucherDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinPosingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinPosingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinSnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinSno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinDebitLedgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinDebitLedger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinCreditLedgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinCreditLedger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinUnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinUnder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinNarrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinNarration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinInwordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinInwords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingGroupLed2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingGroupLed2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingUnderLed2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingUnderLed2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingChqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingChqNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingTaxPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingTaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingTaxAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSingProjectRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSingProjectRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedTAXCatShortNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedTAXCatShortNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedPaymentStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedPaymentStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinExtraAccCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinExtraAccCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property LedSinActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLedSinAct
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LedgerVoucherTBLRow
            Get
                Return CType(Me.Rows(index),LedgerVoucherTBLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerVoucherTBLRowChanging As LedgerVoucherTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerVoucherTBLRowChanged As LedgerVoucherTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerVoucherTBLRowDeleting As LedgerVoucherTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event LedgerVoucherTBLRowDeleted As LedgerVoucherTBLRowChangeEventHandler
        
    End Class
    
End Class
