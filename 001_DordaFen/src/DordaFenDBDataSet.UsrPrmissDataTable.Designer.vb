Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsrPrmissDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsrPrmissRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event UsrPrmissRowDeleting As UsrPrmissRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Event UsrPrmissRowDeleted As UsrPrmissRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Sub AddUsrPrmissRow(ByVal row As UsrPrmissRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overloads Function AddUsrPrmissRow( _
                    ByVal PerUserName As String,  _
                    ByVal PVoucher As String,  _
                    ByVal PView As String,  _
                    ByVal PNew As String,  _
                    ByVal PEdit As String,  _
                    ByVal PDelete As String,  _
                    ByVal PViewPrevious As String,  _
                    ByVal PPrint As String,  _
                    ByVal POptions As String,  _
                    ByVal PImport As String,  _
                    ByVal PAttach As String,  _
                    ByVal PExtraAcc As String,  _
                    ByVal PShowProfit As String,  _
                    ByVal PBillWiseSettle As String,  _
                    ByVal PDateEdit As String,  _
                    ByVal PItemDiscPer As String,  _
                    ByVal PItemDiscAmt As String,  _
                    ByVal PBillDiscAmt As String,  _
                    ByVal PBillDiscPer As String,  _
                    ByVal PerType As String) As UsrPrmissRow
            Dim rowUsrPrmissRow As UsrPrmissRow = CType(Me.NewRow,UsrPrmissRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PerUserName, PVoucher, PView, PNew, PEdit, PDelete, PViewPrevious, PPrint, POptions, PImport, PAttach, PExtraAcc, PShowProfit, PBillWiseSettle, PDateEdit, PItemDiscPer, PItemDiscAmt, PBillDiscAmt, PBillDiscPer, PerType}
            rowUsrPrmissRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsrPrmissRow)
            Return rowUsrPrmissRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function FindByPrmID(ByVal PrmID As Integer) As UsrPrmissRow
            Return CType(Me.Rows.Find(New Object() {PrmID}),UsrPrmissRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsrPrmissDataTable = CType(MyBase.Clone,UsrPrmissDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsrPrmissDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrmID = MyBase.Columns("PrmID")
            Me.columnPerUserName = MyBase.Columns("PerUserName")
            Me.columnPVoucher = MyBase.Columns("PVoucher")
            Me.columnPView = MyBase.Columns("PView")
            Me.columnPNew = MyBase.Columns("PNew")
            Me.columnPEdit = MyBase.Columns("PEdit")
            Me.columnPDelete = MyBase.Columns("PDelete")
            Me.columnPViewPrevious = MyBase.Columns("PViewPrevious")
            Me.columnPPrint = MyBase.Columns("PPrint")
            Me.columnPOptions = MyBase.Columns("POptions")
            Me.columnPImport = MyBase.Columns("PImport")
            Me.columnPAttach = MyBase.Columns("PAttach")
            Me.columnPExtraAcc = MyBase.Columns("PExtraAcc")
            Me.columnPShowProfit = MyBase.Columns("PShowProfit")
            Me.columnPBillWiseSettle = MyBase.Columns("PBillWiseSettle")
            Me.columnPDateEdit = MyBase.Columns("PDateEdit")
            Me.columnPItemDiscPer = MyBase.Columns("PItemDiscPer")
            Me.columnPItemDiscAmt = MyBase.Columns("PItemDiscAmt")
            Me.columnPBillDiscAmt = MyBase.Columns("PBillDiscAmt")
            Me.columnPBillDiscPer = MyBase.Columns("PBillDiscPer")
            Me.columnPerType = MyBase.Columns("PerType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrmID = New Global.System.Data.DataColumn("PrmID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrmID)
            Me.columnPerUserName = New Global.System.Data.DataColumn("PerUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerUserName)
            Me.columnPVoucher = New Global.System.Data.DataColumn("PVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVoucher)
            Me.columnPView = New Global.System.Data.DataColumn("PView", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPView)
            Me.columnPNew = New Global.System.Data.DataColumn("PNew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNew)
            Me.columnPEdit = New Global.System.Data.DataColumn("PEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEdit)
            Me.columnPDelete = New Global.System.Data.DataColumn("PDelete", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDelete)
            Me.columnPViewPrevious = New Global.System.Data.DataColumn("PViewPrevious", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPViewPrevious)
            Me.columnPPrint = New Global.System.Data.DataColumn("PPrint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPrint)
            Me.columnPOptions = New Global.System.Data.DataColumn("POptions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOptions)
            Me.columnPImport = New Global.System.Data.DataColumn("PImport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPImport)
            Me.columnPAttach = New Global.System.Data.DataColumn("PAttach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAttach)
            Me.columnPExtraAcc = New Global.System.Data.DataColumn("PExtraAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPExtraAcc)
            Me.columnPShowProfit = New Global.System.Data.DataColumn("PShowProfit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPShowProfit)
            Me.columnPBillWiseSettle = New Global.System.Data.DataColumn("PBillWiseSettle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBillWiseSettle)
            Me.columnPDateEdit = New Global.System.Data.DataColumn("PDateEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDateEdit)
            Me.columnPItemDiscPer = New Global.System.Data.DataColumn("PItemDiscPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPItemDiscPer)
            Me.columnPItemDiscAmt = New Global.System.Data.DataColumn("PItemDiscAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPItemDiscAmt)
            Me.columnPBillDiscAmt = New Global.System.Data.DataColumn("PBillDiscAmt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBillDiscAmt)
            Me.columnPBillDiscPer = New Global.System.Data.DataColumn("PBillDiscPer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBillDiscPer)
            Me.columnPerType = New Global.System.Data.DataColumn("PerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrmID}, true))
            Me.columnPrmID.AutoIncrement = true
            Me.columnPrmID.AutoIncrementSeed = -1
            Me.columnPrmID.AutoIncrementStep = -1
            Me.columnPrmID.AllowDBNull = false
            Me.columnPrmID.ReadOnly = true
            Me.columnPrmID.Unique = true
            Me.columnPerUserName.MaxLength = 100
            Me.columnPVoucher.MaxLength = 100
            Me.columnPView.MaxLength = 100
            Me.columnPNew.MaxLength = 50
            Me.columnPEdit.MaxLength = 50
            Me.columnPDelete.MaxLength = 50
            Me.columnPViewPrevious.MaxLength = 50
            Me.columnPPrint.MaxLength = 50
            Me.columnPOptions.MaxLength = 50
            Me.columnPImport.MaxLength = 50
            Me.columnPAttach.MaxLength = 50
            Me.columnPExtraAcc.MaxLength = 50
            Me.columnPShowProfit.MaxLength = 50
            Me.columnPBillWiseSettle.MaxLength = 50
            Me.columnPDateEdit.MaxLength = 50
            Me.columnPItemDiscPer.MaxLength = 50
            Me.columnPItemDiscAmt.MaxLength = 50
            Me.columnPBillDiscAmt.MaxLength = 50
            Me.columnPBillDiscPer.MaxLength = 50
            Me.columnPerType.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function NewUsrPrmissRow() As UsrPrmissRow
            Return CType(Me.NewRow,UsrPrmissRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsrPrmissRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsrPrmissRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsrPrmissRowChangedEvent) Is Nothing) Then
                RaiseEvent UsrPrmissRowChanged(Me, New UsrPrmissRowChangeEvent(CType(e.Row,UsrPrmissRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsrPrmissRowChangingEvent) Is Nothing) Then
                RaiseEvent UsrPrmissRowChanging(Me, New UsrPrmissRowChangeEvent(CType(e.Row,UsrPrmissRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsrPrmissRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsrPrmissRowDeleted(Me, New UsrPrmissRowChangeEvent(CType(e.Row,UsrPrmissRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsrPrmissRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsrPrmissRowDeleting(Me, New UsrPrmissRowChangeEvent(CType(e.Row,UsrPrmissRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub RemoveUsrPrmissRow(ByVal row As UsrPrmissRow)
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
            attribute2.FixedValue = "UsrPrmissDataTable"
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
    Partial Public Class VoucherSettingTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of VoucherSettingTBLRow)
        
        Private columnVcSetID As Global.System.Data.DataColumn
        
        Private columnVoucherType As Global.System.Data.DataColumn
        
        Private columnVoucherName As Global.System.Data.DataColumn
        
        Private columnVoucherBranch As Global.System.Data.DataColumn
        
        Private columnWSno As Global.System.Data.DataColumn
        
        Private columnWItem As Global.System.Data.DataColumn
        
        Private columnWDefLang As Global.System.Data.DataColumn
        
        Private columnWItemCode As Global.System.Data.DataColumn
        
        Private columnWBarCode As Global.System.Data.DataColumn
        
        Private columnWMode As Global.System.Data.DataColumn
        
        Private columnWUnit As Global.System.Data.DataColumn
        
        Private columnWCategory As Global.System.Data.DataColumn
        
        Private columnWManufacurer As Global.System.Data.DataColumn
        
        Private columnWRack As Global.System.Data.DataColumn
        
        Private columnWBatchCode As Global.System.Data.DataColumn
        
        Private columnWExpDate As Global.System.Data.DataColumn
        
        Private columnWTaxClass As Global.System.Data.DataColumn
        
        Private columnWTaxPer As Global.System.Data.DataColumn
        
        Private columnWQty As Global.System.Data.DataColumn
        
        Private columnWRate As Global.System.Data.DataColumn
        
        Private columnWDiscPerPerQty As Global.System.Data.DataColumn
        
        Private columnWDiscAmtPerQty As Global.System.Data.DataColumn
        
        Private columnWTaxablePerQty As Global.System.Data.DataColumn
        
        Private columnWTaxPerQty As Global.System.Data.DataColumn
        
        Private columnWWithTaxPerQty As Global.System.Data.DataColumn
        
        Private columnWSGSTPer As Global.System.Data.DataColumn
        
        Private columnWSGSTAmt As Global.System.Data.DataColumn
        
        Private columnWCGSTPer As Global.System.Data.DataColumn
        
        Private columnWCGSTAmt As Global.System.Data.DataColumn
        
        Private columnWIGSTPer As Global.System.Data.DataColumn
        
        Private columnWIGSTAmt As Global.System.Data.DataColumn
        
        Private columnWCESSPer As Global.System.Data.DataColumn
        
        Private columnWCESSAmt As Global.System.Data.DataColumn
        
        Private columnWGrandTotal As Global.System.Data.DataColumn
        
        Private columnWDiscTotal As Global.System.Data.DataColumn
        
        Private columnWTaxableTotal As Global.System.Data.DataColumn
        
        Private columnWTaxTotal As Global.System.Data.DataColumn
        
        Private columnWNetAmt As Global.System.Data.DataColumn
        
        Private columnPrintMode As Global.System.Data.DataColumn
        
        Private columnRestrictRePrint As Global.System.Data.DataColumn
        
        Private columnBillDiscount As Global.System.Data.DataColumn
        
        Private columnItemDiscountPer As Global.System.Data.DataColumn
        
        Private columnItemDiscountAmt As Global.System.Data.DataColumn
        
        Private columnZeroValueVoucherProcess As Global.System.Data.DataColumn
        
        Private columnChaingeVCDateAndTime As Global.System.Data.DataColumn
        
        Private columnCosting As Global.System.Data.DataColumn
        
        Private columnSMSAction As Global.System.Data.DataColumn
        
        Private columnSMSText As Global.System.Data.DataColumn
        
        Private columnPartySelection As Global.System.Data.DataColumn
        
        Private columnDefaultItemSearchMode As Global.System.Data.DataColumn
        
        Private columnEditRate As Global.System.Data.DataColumn
        
        Private columnZeroValueItemEntry As Global.System.Data.DataColumn
        
        Private columnNegativeStockProcess As Global.System.Data.DataColumn
        
        Private columnDefaultPrintTemplate As Global.System.Data.DataColumn
        
        Private columnVoucherHead As Global.System.Data.DataColumn
        
        Private columnVCToHead As Global.System.Data.DataColumn
        
        Private columnVCNoHead As Global.System.Data.DataColumn
        
        Private columnPrefix As Global.System.Data.DataColumn
        
        Private columnSuffix As Global.System.Data.DataColumn
        
        Private columnLastINVNo As Global.System.Data.DataColumn
        
        Private columnTandC As Global.System.Data.DataColumn
        
        Private columnDefPriceList As Global.System.Data.DataColumn
        
        Private columnDefEmployee As Global.System.Data.DataColumn
        
        Private columnDefMOP As Global.System.Data.DataColumn
        
        Private columnWSearchItemName As Global.System.Data.DataColumn
        
        Private columnWSearchDefLang As Global.System.Data.DataColumn
        
        Private columnWSearchItemCode As Global.System.Data.DataColumn
        
        Private columnWSearchBarcode As Global.System.Data.DataColumn
        
        Private columnWSearchCost As Global.System.Data.DataColumn
        
        Private columnWSearchRetail As Global.System.Data.DataColumn
        
        Private columnWSearchWholeSale As Global.System.Data.DataColumn
        
        Private columnWSearchMRP As Global.System.Data.DataColumn
        
        Private columnLastVcNoB As Global.System.Data.DataColumn
        
        Private columnTaxCalcMode As Global.System.Data.DataColumn
        
        Private columnWItemDescription As Global.System.Data.DataColumn
        
        Private columnWImportingReference As Global.System.Data.DataColumn
        
        Private columnWPartyItemReference As Global.System.Data.DataColumn
        
        Private columnWWarranty As Global.System.Data.DataColumn
        
        Private columnWCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnWCustomize1 As Global.System.Data.DataColumn
        
        Private columnWCustomize2 As Global.System.Data.DataColumn
        
        Private columnWCustomize3 As Global.System.Data.DataColumn
        
        Private columnDefaultStkLocation As Global.System.Data.DataColumn
        
        Private columnMinMaxPriceVouchers As Global.System.Data.DataColumn
        
        Private columnSMSSendingMode As Global.System.Data.DataColumn
        
        Private columnDefTAXCatShortNo As Global.System.Data.DataColumn
        
        Private columnSMSTemplateID As Global.System.Data.DataColumn
        
        Private columnWUpdRetailPricePer As Global.System.Data.DataColumn
        
        Private columnWUpdRetailPriceAmt As Global.System.Data.DataColumn
        
        Private columnWUpdWholesalePricePer As Global.System.Data.DataColumn
        
        Private columnWUpdWholesalePriceAmt As Global.System.Data.DataColumn
        
        Private columnWUpdMRPPer As Global.System.Data.DataColumn
        
        Private columnWUpdMRPAmt As Global.System.Data.DataColumn
        
        Private columnVoucherQRcode As Global.System.Data.DataColumn
        
        Private columnDefaultSearchFocus As Global.System.Data.DataColumn
        
        Private columnPrintPageSize As Global.System.Data.DataColumn
        
        Private columnPageSizeTemplate As Global.System.Data.DataColumn
        
        Private columnPrintWidth As Global.System.Data.DataColumn
        
        Private columnPrintHeight As Global.System.Data.DataColumn
        
        Private columnAutoSalesPriceUpdate As Global.System.Data.DataColumn
        
        Private columnPriceListSelection As Global.System.Data.DataColumn
        
        Private columnWCostRate As Global.System.Data.DataColumn
        
        Private columnWFreeQty As Global.System.Data.DataColumn
        
        Private columnWFreeAmt As Global.System.Data.DataColumn
        
        Private columnHoldTransaction As Global.System.Data.DataColumn
        
        Private columnWCostPlusTax As Global.System.Data.DataColumn
        
        Private columnItemwisePrintSelection As Global.System.Data.DataColumn
        
        Private columnWEmployee As Global.System.Data.DataColumn
        
        Private columnWLineDescription As Global.System.Data.DataColumn
        
        Private columnSummarizeItemsOnBarcodeScan As Global.System.Data.DataColumn
        
        Private columnWStockLocation As Global.System.Data.DataColumn
        
        Private columnWPicture As Global.System.Data.DataColumn
        
        Private columnWLandingCost As Global.System.Data.DataColumn
        
        Private columnWAverageCost As Global.System.Data.DataColumn
        
        Private columnWLastCost As Global.System.Data.DataColumn
        
        Private columnCompulsoryEmployeeSelect As Global.System.Data.DataColumn
        
        Private columnWSearchLastPCost As Global.System.Data.DataColumn
        
        Private columnWSearchAvgCost As Global.System.Data.DataColumn
        
        Private columnWSearchLandedCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VoucherSettingTBL"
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
        Public ReadOnly Property VcSetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVcSetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public ReadOnly Property VoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherType
            End Get
        End Property
        
    End Class
    
End Class
