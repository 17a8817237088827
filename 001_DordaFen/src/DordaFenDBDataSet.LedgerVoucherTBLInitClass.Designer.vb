Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LedgerVoucherTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of LedgerVoucherTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddLedgerVoucherTBLRow(ByVal row As LedgerVoucherTBLRow)
            MyBase.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddLedgerVoucherTBLRow( _
                    ByVal LedSinVoucherName As String,  _
                    ByVal LedSinVoucherType As String,  _
                    ByVal LedSinBranch As String,  _
                    ByVal LedSinVoucherNo As Integer,  _
                    ByVal LedSinVoucherDate As Date,  _
                    ByVal LedSinPosingDate As Date,  _
                    ByVal LedSinSno As Integer,  _
                    ByVal LedSinDebitLedger As String,  _
                    ByVal LedSinCreditLedger As String,  _
                    ByVal LedSinGroup As String,  _
                    ByVal LedSinUnder As String,  _
                    ByVal LedSinNarration As String,  _
                    ByVal LedSinAmount As Decimal,  _
                    ByVal LedSinInwords As String,  _
                    ByVal LedSinUser As String,  _
                    ByVal LedSingGroupLed2 As String,  _
                    ByVal LedSingUnderLed2 As String,  _
                    ByVal LedSingChqNo As String,  _
                    ByVal LedSingParty As String,  _
                    ByVal LedSingTaxNo As String,  _
                    ByVal LedSingGrandTotal As Decimal,  _
                    ByVal LedSingTaxPer As Decimal,  _
                    ByVal LedSingTaxAmount As Decimal,  _
                    ByVal LedSingProjectRef As String,  _
                    ByVal LedTAXCatShortNo As String,  _
                    ByVal LedPaymentStatus As String,  _
                    ByVal LedSinDateTime As String,  _
                    ByVal LedSinEmployee As String,  _
                    ByVal LedSinExtraAccCalc As String,  _
                    ByVal LedSinAct As String) As LedgerVoucherTBLRow
            Dim rowLedgerVoucherTBLRow As LedgerVoucherTBLRow = CType(Me.NewRow,LedgerVoucherTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LedSinVoucherName, LedSinVoucherType, LedSinBranch, LedSinVoucherNo, LedSinVoucherDate, LedSinPosingDate, LedSinSno, LedSinDebitLedger, LedSinCreditLedger, LedSinGroup, LedSinUnder, LedSinNarration, LedSinAmount, LedSinInwords, LedSinUser, LedSingGroupLed2, LedSingUnderLed2, LedSingChqNo, LedSingParty, LedSingTaxNo, LedSingGrandTotal, LedSingTaxPer, LedSingTaxAmount, LedSingProjectRef, LedTAXCatShortNo, LedPaymentStatus, LedSinDateTime, LedSinEmployee, LedSinExtraAccCalc, LedSinAct}
            rowLedgerVoucherTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLedgerVoucherTBLRow)
            Return rowLedgerVoucherTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByLedSinID(ByVal LedSinID As Integer) As LedgerVoucherTBLRow
            Return CType(Me.Rows.Find(New Object() {LedSinID}),LedgerVoucherTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LedgerVoucherTBLDataTable = CType(MyBase.Clone,LedgerVoucherTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LedgerVoucherTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLedSinID = MyBase.Columns("LedSinID")
            Me.columnLedSinVoucherName = MyBase.Columns("LedSinVoucherName")
            Me.columnLedSinVoucherType = MyBase.Columns("LedSinVoucherType")
            Me.columnLedSinBranch = MyBase.Columns("LedSinBranch")
            Me.columnLedSinVoucherNo = MyBase.Columns("LedSinVoucherNo")
            Me.columnLedSinVoucherDate = MyBase.Columns("LedSinVoucherDate")
            Me.columnLedSinPosingDate = MyBase.Columns("LedSinPosingDate")
            Me.columnLedSinSno = MyBase.Columns("LedSinSno")
            Me.columnLedSinDebitLedger = MyBase.Columns("LedSinDebitLedger")
            Me.columnLedSinCreditLedger = MyBase.Columns("LedSinCreditLedger")
            Me.columnLedSinGroup = MyBase.Columns("LedSinGroup")
            Me.columnLedSinUnder = MyBase.Columns("LedSinUnder")
            Me.columnLedSinNarration = MyBase.Columns("LedSinNarration")
            Me.columnLedSinAmount = MyBase.Columns("LedSinAmount")
            Me.columnLedSinInwords = MyBase.Columns("LedSinInwords")
            Me.columnLedSinUser = MyBase.Columns("LedSinUser")
            Me.columnLedSingGroupLed2 = MyBase.Columns("LedSingGroupLed2")
            Me.columnLedSingUnderLed2 = MyBase.Columns("LedSingUnderLed2")
            Me.columnLedSingChqNo = MyBase.Columns("LedSingChqNo")
            Me.columnLedSingParty = MyBase.Columns("LedSingParty")
            Me.columnLedSingTaxNo = MyBase.Columns("LedSingTaxNo")
            Me.columnLedSingGrandTotal = MyBase.Columns("LedSingGrandTotal")
            Me.columnLedSingTaxPer = MyBase.Columns("LedSingTaxPer")
            Me.columnLedSingTaxAmount = MyBase.Columns("LedSingTaxAmount")
            Me.columnLedSingProjectRef = MyBase.Columns("LedSingProjectRef")
            Me.columnLedTAXCatShortNo = MyBase.Columns("LedTAXCatShortNo")
            Me.columnLedPaymentStatus = MyBase.Columns("LedPaymentStatus")
            Me.columnLedSinDateTime = MyBase.Columns("LedSinDateTime")
            Me.columnLedSinEmployee = MyBase.Columns("LedSinEmployee")
            Me.columnLedSinExtraAccCalc = MyBase.Columns("LedSinExtraAccCalc")
            Me.columnLedSinAct = MyBase.Columns("LedSinAct")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLedSinID = New Global.System.Data.DataColumn("LedSinID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinID)
            Me.columnLedSinVoucherName = New Global.System.Data.DataColumn("LedSinVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinVoucherName)
            Me.columnLedSinVoucherType = New Global.System.Data.DataColumn("LedSinVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinVoucherType)
            Me.columnLedSinBranch = New Global.System.Data.DataColumn("LedSinBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinBranch)
            Me.columnLedSinVoucherNo = New Global.System.Data.DataColumn("LedSinVoucherNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinVoucherNo)
            Me.columnLedSinVoucherDate = New Global.System.Data.DataColumn("LedSinVoucherDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinVoucherDate)
            Me.columnLedSinPosingDate = New Global.System.Data.DataColumn("LedSinPosingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinPosingDate)
            Me.columnLedSinSno = New Global.System.Data.DataColumn("LedSinSno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinSno)
            Me.columnLedSinDebitLedger = New Global.System.Data.DataColumn("LedSinDebitLedger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinDebitLedger)
            Me.columnLedSinCreditLedger = New Global.System.Data.DataColumn("LedSinCreditLedger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinCreditLedger)
            Me.columnLedSinGroup = New Global.System.Data.DataColumn("LedSinGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinGroup)
            Me.columnLedSinUnder = New Global.System.Data.DataColumn("LedSinUnder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinUnder)
            Me.columnLedSinNarration = New Global.System.Data.DataColumn("LedSinNarration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinNarration)
            Me.columnLedSinAmount = New Global.System.Data.DataColumn("LedSinAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinAmount)
            Me.columnLedSinInwords = New Global.System.Data.DataColumn("LedSinInwords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinInwords)
            Me.columnLedSinUser = New Global.System.Data.DataColumn("LedSinUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinUser)
            Me.columnLedSingGroupLed2 = New Global.System.Data.DataColumn("LedSingGroupLed2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingGroupLed2)
            Me.columnLedSingUnderLed2 = New Global.System.Data.DataColumn("LedSingUnderLed2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingUnderLed2)
            Me.columnLedSingChqNo = New Global.System.Data.DataColumn("LedSingChqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingChqNo)
            Me.columnLedSingParty = New Global.System.Data.DataColumn("LedSingParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingParty)
            Me.columnLedSingTaxNo = New Global.System.Data.DataColumn("LedSingTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingTaxNo)
            Me.columnLedSingGrandTotal = New Global.System.Data.DataColumn("LedSingGrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingGrandTotal)
            Me.columnLedSingTaxPer = New Global.System.Data.DataColumn("LedSingTaxPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingTaxPer)
            Me.columnLedSingTaxAmount = New Global.System.Data.DataColumn("LedSingTaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingTaxAmount)
            Me.columnLedSingProjectRef = New Global.System.Data.DataColumn("LedSingProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSingProjectRef)
            Me.columnLedTAXCatShortNo = New Global.System.Data.DataColumn("LedTAXCatShortNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedTAXCatShortNo)
            Me.columnLedPaymentStatus = New Global.System.Data.DataColumn("LedPaymentStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedPaymentStatus)
            Me.columnLedSinDateTime = New Global.System.Data.DataColumn("LedSinDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinDateTime)
            Me.columnLedSinEmployee = New Global.System.Data.DataColumn("LedSinEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinEmployee)
            Me.columnLedSinExtraAccCalc = New Global.System.Data.DataColumn("LedSinExtraAccCalc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinExtraAccCalc)
            Me.columnLedSinAct = New Global.System.Data.DataColumn("LedSinAct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLedSinAct)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLedSinID}, true))
            Me.columnLedSinID.AutoIncrement = true
            Me.columnLedSinID.AutoIncrementSeed = -1
            Me.columnLedSinID.AutoIncrementStep = -1
            Me.columnLedSinID.AllowDBNull = false
            Me.columnLedSinID.ReadOnly = true
            Me.columnLedSinID.Unique = true
            Me.columnLedSinVoucherName.MaxLength = 50
            Me.columnLedSinVoucherType.MaxLength = 50
            Me.columnLedSinBranch.MaxLength = 50
            Me.columnLedSinDebitLedger.MaxLength = 250
            Me.columnLedSinCreditLedger.MaxLength = 250
            Me.columnLedSinGroup.MaxLength = 50
            Me.columnLedSinUnder.MaxLength = 50
            Me.columnLedSinNarration.MaxLength = 2147483647
            Me.columnLedSinInwords.MaxLength = 2147483647
            Me.columnLedSinUser.MaxLength = 50
            Me.columnLedSingGroupLed2.MaxLength = 50
            Me.columnLedSingUnderLed2.MaxLength = 50
            Me.columnLedSingChqNo.MaxLength = 50
            Me.columnLedSingParty.MaxLength = 50
            Me.columnLedSingTaxNo.MaxLength = 50
            Me.columnLedSingProjectRef.MaxLength = 100
            Me.columnLedTAXCatShortNo.MaxLength = 100
            Me.columnLedPaymentStatus.MaxLength = 100
            Me.columnLedSinDateTime.MaxLength = 100
            Me.columnLedSinEmployee.MaxLength = 250
            Me.columnLedSinExtraAccCalc.MaxLength = 100
            Me.columnLedSinAct.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewLedgerVoucherTBLRow() As LedgerVoucherTBLRow
            Return CType(Me.NewRow,LedgerVoucherTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LedgerVoucherTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LedgerVoucherTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LedgerVoucherTBLRowChangedEvent) Is Nothing) Then
                RaiseEvent LedgerVoucherTBLRowChanged(Me, New LedgerVoucherTBLRowChangeEvent(CType(e.Row,LedgerVoucherTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LedgerVoucherTBLRowChangingEvent) Is Nothing) Then
                RaiseEvent LedgerVoucherTBLRowChanging(Me, New LedgerVoucherTBLRowChangeEvent(CType(e.Row,LedgerVoucherTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LedgerVoucherTBLRowDeletedEvent) Is Nothing) Then
                RaiseEvent LedgerVoucherTBLRowDeleted(Me, New LedgerVoucherTBLRowChangeEvent(CType(e.Row,LedgerVoucherTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LedgerVoucherTBLRowDeletingEvent) Is Nothing) Then
                RaiseEvent LedgerVoucherTBLRowDeleting(Me, New LedgerVoucherTBLRowChangeEvent(CType(e.Row,LedgerVoucherTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveLedgerVoucherTBLRow(ByVal row As LedgerVoucherTBLRow)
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
            attribute2.FixedValue = "LedgerVoucherTBLDataTable"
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
