Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaxHeadTblDataTable
        Inherits Global.System.Data.TypedTableBase(Of TaxHeadTblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddTaxHeadTblRow(ByVal TaxSpecifcID As String, ByVal PurchaseVATPer As Decimal, ByVal SalesVatPer As Decimal, ByVal CGSTPer As Decimal, ByVal SGSTPer As Decimal, ByVal IGSTPer As Decimal, ByVal CessPer As Decimal, ByVal TCDiscription As String) As TaxHeadTblRow
            Dim rowTaxHeadTblRow As TaxHeadTblRow = CType(Me.NewRow,TaxHeadTblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TaxSpecifcID, PurchaseVATPer, SalesVatPer, CGSTPer, SGSTPer, IGSTPer, CessPer, TCDiscription}
            rowTaxHeadTblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTaxHeadTblRow)
            Return rowTaxHeadTblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByTaxMnID(ByVal TaxMnID As Integer) As TaxHeadTblRow
            Return CType(Me.Rows.Find(New Object() {TaxMnID}),TaxHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TaxHeadTblDataTable = CType(MyBase.Clone,TaxHeadTblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TaxHeadTblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTaxMnID = MyBase.Columns("TaxMnID")
            Me.columnTaxSpecifcID = MyBase.Columns("TaxSpecifcID")
            Me.columnPurchaseVATPer = MyBase.Columns("PurchaseVATPer")
            Me.columnSalesVatPer = MyBase.Columns("SalesVatPer")
            Me.columnCGSTPer = MyBase.Columns("CGSTPer")
            Me.columnSGSTPer = MyBase.Columns("SGSTPer")
            Me.columnIGSTPer = MyBase.Columns("IGSTPer")
            Me.columnCessPer = MyBase.Columns("CessPer")
            Me.columnTCDiscription = MyBase.Columns("TCDiscription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTaxMnID = New Global.System.Data.DataColumn("TaxMnID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxMnID)
            Me.columnTaxSpecifcID = New Global.System.Data.DataColumn("TaxSpecifcID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSpecifcID)
            Me.columnPurchaseVATPer = New Global.System.Data.DataColumn("PurchaseVATPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseVATPer)
            Me.columnSalesVatPer = New Global.System.Data.DataColumn("SalesVatPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesVatPer)
            Me.columnCGSTPer = New Global.System.Data.DataColumn("CGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGSTPer)
            Me.columnSGSTPer = New Global.System.Data.DataColumn("SGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGSTPer)
            Me.columnIGSTPer = New Global.System.Data.DataColumn("IGSTPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGSTPer)
            Me.columnCessPer = New Global.System.Data.DataColumn("CessPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCessPer)
            Me.columnTCDiscription = New Global.System.Data.DataColumn("TCDiscription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCDiscription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTaxMnID}, true))
            Me.columnTaxMnID.AutoIncrement = true
            Me.columnTaxMnID.AutoIncrementSeed = -1
            Me.columnTaxMnID.AutoIncrementStep = -1
            Me.columnTaxMnID.AllowDBNull = false
            Me.columnTaxMnID.ReadOnly = true
            Me.columnTaxMnID.Unique = true
            Me.columnTaxSpecifcID.MaxLength = 50
            Me.columnTCDiscription.MaxLength = 300
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewTaxHeadTblRow() As TaxHeadTblRow
            Return CType(Me.NewRow,TaxHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TaxHeadTblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TaxHeadTblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TaxHeadTblRowChangedEvent) Is Nothing) Then
                RaiseEvent TaxHeadTblRowChanged(Me, New TaxHeadTblRowChangeEvent(CType(e.Row,TaxHeadTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TaxHeadTblRowChangingEvent) Is Nothing) Then
                RaiseEvent TaxHeadTblRowChanging(Me, New TaxHeadTblRowChangeEvent(CType(e.Row,TaxHeadTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TaxHeadTblRowDeletedEvent) Is Nothing) Then
                RaiseEvent TaxHeadTblRowDeleted(Me, New TaxHeadTblRowChangeEvent(CType(e.Row,TaxHeadTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TaxHeadTblRowDeletingEvent) Is Nothing) Then
                RaiseEvent TaxHeadTblRowDeleting(Me, New TaxHeadTblRowChangeEvent(CType(e.Row,TaxHeadTblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveTaxHeadTblRow(ByVal row As TaxHeadTblRow)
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
            attribute2.FixedValue = "TaxHeadTblDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TransactionSingleTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionSingleTBLRow)
        
        Private columnMSID As Global.System.Data.DataColumn
        
        Private columnMSVoucherName As Global.System.Data.DataColumn
        
        Private columnMSVoucherType As Global.System.Data.DataColumn
        
        Private columnMSInvNo As Global.System.Data.DataColumn
        
        Private columnMSParyt As Global.System.Data.DataColumn
        
        Private columnMSTaxNo As Global.System.Data.DataColumn
        
        Private columnMSReference As Global.System.Data.DataColumn
        
        Private columnMSDate As Global.System.Data.DataColumn
        
        Private columnMSTime As Global.System.Data.DataColumn
        
        Private columnMSPriceList As Global.System.Data.DataColumn
        
        Private columnMSEmployee As Global.System.Data.DataColumn
        
        Private columnMSUser As Global.System.Data.DataColumn
        
        Private columnMSBranch As Global.System.Data.DataColumn
        
        Private columnMSTotalQty As Global.System.Data.DataColumn
        
        Private columnMSSgstTotal As Global.System.Data.DataColumn
        
        Private columnMSCgstTotal As Global.System.Data.DataColumn
        
        Private columnMSIgstTotal As Global.System.Data.DataColumn
        
        Private columnMSCessTotal As Global.System.Data.DataColumn
        
        Private columnMSGrandTotal As Global.System.Data.DataColumn
        
        Private columnMSDiscountTotal As Global.System.Data.DataColumn
        
        Private columnMSTaxableAmtTotal As Global.System.Data.DataColumn
        
        Private columnMSTaxTotal As Global.System.Data.DataColumn
        
        Private columnMSNetTotal As Global.System.Data.DataColumn
        
        Private columnMSProfitTotal As Global.System.Data.DataColumn
        
        Private columnMSModeOfPayment As Global.System.Data.DataColumn
        
        Private columnMSMOPCashAccount As Global.System.Data.DataColumn
        
        Private columnMSMOPCashAmt As Global.System.Data.DataColumn
        
        Private columnMSMOPBankAccount As Global.System.Data.DataColumn
        
        Private columnMSMOPBankAmt As Global.System.Data.DataColumn
        
        Private columnMSMOPCreditAccount As Global.System.Data.DataColumn
        
        Private columnMSMOPCreditAmt As Global.System.Data.DataColumn
        
        Private columnMSExtraAccounts As Global.System.Data.DataColumn
        
        Private columnMSExtraAccDetails As Global.System.Data.DataColumn
        
        Private columnMSNarration As Global.System.Data.DataColumn
        
        Private columnMSImportingStatus As Global.System.Data.DataColumn
        
        Private columnMSAmtInwords As Global.System.Data.DataColumn
        
        Private columnMSCollectedAmt As Global.System.Data.DataColumn
        
        Private columnMSBalanceAmt As Global.System.Data.DataColumn
        
        Private columnMSExtraAccAmt As Global.System.Data.DataColumn
        
        Private columnMSNetMinExtraAcc As Global.System.Data.DataColumn
        
        Private columnMSDestinationBranch As Global.System.Data.DataColumn
        
        Private columnMSTransactionBranch As Global.System.Data.DataColumn
        
        Private columnMSProcessStatus As Global.System.Data.DataColumn
        
        Private columnMSStkLocation As Global.System.Data.DataColumn
        
        Private columnMSStkDestLocation As Global.System.Data.DataColumn
        
        Private columnMSRoud As Global.System.Data.DataColumn
        
        Private columnMSRoudSymbol As Global.System.Data.DataColumn
        
        Private columnMSProjectRef As Global.System.Data.DataColumn
        
        Private columnMSArea As Global.System.Data.DataColumn
        
        Private columnMSTotalCost As Global.System.Data.DataColumn
        
        Private columnMSTAXCatShortNo As Global.System.Data.DataColumn
        
        Private columnMSDateTime As Global.System.Data.DataColumn
        
        Private columnMSPartyState As Global.System.Data.DataColumn
        
        Private columnMSPartyStateCode As Global.System.Data.DataColumn
        
        Private columnMSGSTTransactonType As Global.System.Data.DataColumn
        
        Private columnMSGSTBusinessType As Global.System.Data.DataColumn
        
        Private columnMSConvCurrencyNM As Global.System.Data.DataColumn
        
        Private columnMSConvCurrencyRate As Global.System.Data.DataColumn
        
        Private columnMSConvPriceTotal As Global.System.Data.DataColumn
        
        Private columnMSConvDiscTotal As Global.System.Data.DataColumn
        
        Private columnMSConvNetPriceTotal As Global.System.Data.DataColumn
        
        Private columnMSConvTaxTotal As Global.System.Data.DataColumn
        
        Private columnMSConvNetTotal As Global.System.Data.DataColumn
        
        Private columnMSConvInwords As Global.System.Data.DataColumn
        
        Private columnMDueDate As Global.System.Data.DataColumn
        
        Private columnMSRef1 As Global.System.Data.DataColumn
        
        Private columnMSRef2 As Global.System.Data.DataColumn
        
        Private columnMSRef3 As Global.System.Data.DataColumn
        
        Private columnMSRef4 As Global.System.Data.DataColumn
        
        Private columnMSRef5 As Global.System.Data.DataColumn
        
        Private columnMSRef6 As Global.System.Data.DataColumn
        
        Private columnMSRef7 As Global.System.Data.DataColumn
        
        Private columnMSRef8 As Global.System.Data.DataColumn
        
        Private columnMSRef9 As Global.System.Data.DataColumn
        
        Private columnMSRef10 As Global.System.Data.DataColumn
        
        Private columnMSNonTaxableValue As Global.System.Data.DataColumn
        
        Private columnMSPartyMob As Global.System.Data.DataColumn
        
        Private columnMSPartyAddress As Global.System.Data.DataColumn
        
        Private columnMSOrderType As Global.System.Data.DataColumn
        
        Private columnMSOrderRef As Global.System.Data.DataColumn
        
        Private columnMSProfitPer As Global.System.Data.DataColumn
        
        Private columnMSShift As Global.System.Data.DataColumn
        
        Private columnMSFreeQty As Global.System.Data.DataColumn
        
        Private columnMSFreeAmt As Global.System.Data.DataColumn
        
        Private columnMSOrderID As Global.System.Data.DataColumn
        
        Private columnMSTaxCalculationMode As Global.System.Data.DataColumn
        
        Private columnMSCustomsDate As Global.System.Data.DataColumn
        
        Private columnMSCustomsDocNo As Global.System.Data.DataColumn
        
        Private columnMSCustomsCurrency As Global.System.Data.DataColumn
        
        Private columnMSCustomsBillAmt As Global.System.Data.DataColumn
        
        Private columnMSCustomsCIFValue As Global.System.Data.DataColumn
        
        Private columnMSCustomsDuty As Global.System.Data.DataColumn
        
        Private columnMSCustomsTaxable As Global.System.Data.DataColumn
        
        Private columnMSCustomsVAT As Global.System.Data.DataColumn
        
        Private columnMSCustomsOtherCharges As Global.System.Data.DataColumn
        
        Private columnMSCustomsDefinite As Global.System.Data.DataColumn
        
        Private columnMSCustomsMOP As Global.System.Data.DataColumn
        
        Private columnMSTotalLastCost As Global.System.Data.DataColumn
        
        Private columnMSTotalAverageCost As Global.System.Data.DataColumn
        
        Private columnMSTotalLandingCost As Global.System.Data.DataColumn
        
        Private columnMSWIPRef As Global.System.Data.DataColumn
        
        Private columnMSEmployeeMob As Global.System.Data.DataColumn
        
        Private columnMSRefImageURL1 As Global.System.Data.DataColumn
        
        Private columnMSRefImage1 As Global.System.Data.DataColumn
        
        Private columnMSRefImageURL2 As Global.System.Data.DataColumn
        
        Private columnMSRefImage2 As Global.System.Data.DataColumn
        
        Private columnMSRefImageURL3 As Global.System.Data.DataColumn
        
        Private columnMSRefImage3 As Global.System.Data.DataColumn
        
        Private columnMSRefImageURL4 As Global.System.Data.DataColumn
        
        Private columnMSRefImage4 As Global.System.Data.DataColumn
        
        Private columnMSRefImageURL5 As Global.System.Data.DataColumn
        
        Private columnMSRefImage5 As Global.System.Data.DataColumn
        
        Private columnMSRefImageURL6 As Global.System.Data.DataColumn
        
        Private columnMSRefImage6 As Global.System.Data.DataColumn
        
        Private columnIsOpenVoucher As Global.System.Data.DataColumn
        
        Private columnOpenVoucherPCName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TransactionSingleTBL"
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
        Public ReadOnly Property MSIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSVoucherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSVoucherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSParytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSParyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTotalQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTotalQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSSgstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSSgstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSCgstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSCgstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSIgstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIgstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSCessTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSCessTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTaxableAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxableAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSNetTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSNetTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSProfitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSProfitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSModeOfPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSModeOfPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPCashAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCashAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property MSMOPCashAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCashAmt
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionSingleTBLRowChanging As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionSingleTBLRowChanged As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionSingleTBLRowDeleting As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event TransactionSingleTBLRowDeleted As TransactionSingleTBLRowChangeEventHandler
        
    End Class
    
End Class
