Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AreaPartyTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AreaMaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAreaPartyTBL.AreaMaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AreaMaxAmt' in table 'AreaPartyTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAreaPartyTBL.AreaMaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPartyAreaNameNull() As Boolean
            Return Me.IsNull(Me.tableAreaPartyTBL.PartyAreaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPartyAreaNameNull()
            Me(Me.tableAreaPartyTBL.PartyAreaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPartyAreaDelDriverNull() As Boolean
            Return Me.IsNull(Me.tableAreaPartyTBL.PartyAreaDelDriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPartyAreaDelDriverNull()
            Me(Me.tableAreaPartyTBL.PartyAreaDelDriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAreaMaxAmtNull() As Boolean
            Return Me.IsNull(Me.tableAreaPartyTBL.AreaMaxAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAreaMaxAmtNull()
            Me(Me.tableAreaPartyTBL.AreaMaxAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AttachDocTblRow
        Inherits Global.System.Data.DataRow
        
        Private tableAttachDocTbl As AttachDocTblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttachDocTbl = CType(Me.Table,AttachDocTblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttachID() As Integer
            Get
                Return CType(Me(Me.tableAttachDocTbl.AttachIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAttachDocTbl.AttachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttachVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachDocTbl.AttachVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachVoucher' in table 'AttachDocTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachDocTbl.AttachVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttachVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachDocTbl.AttachVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachVoucherType' in table 'AttachDocTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachDocTbl.AttachVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttachVCNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAttachDocTbl.AttachVCNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachVCNo' in table 'AttachDocTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachDocTbl.AttachVCNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttachLedger() As String
            Get
                Try 
                    Return CType(Me(Me.tableAttachDocTbl.AttachLedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachLedger' in table 'AttachDocTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachDocTbl.AttachLedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AttachImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAttachDocTbl.AttachImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachImage' in table 'AttachDocTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachDocTbl.AttachImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAttachVoucherNull() As Boolean
            Return Me.IsNull(Me.tableAttachDocTbl.AttachVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAttachVoucherNull()
            Me(Me.tableAttachDocTbl.AttachVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAttachVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableAttachDocTbl.AttachVoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAttachVoucherTypeNull()
            Me(Me.tableAttachDocTbl.AttachVoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAttachVCNoNull() As Boolean
            Return Me.IsNull(Me.tableAttachDocTbl.AttachVCNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAttachVCNoNull()
            Me(Me.tableAttachDocTbl.AttachVCNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAttachLedgerNull() As Boolean
            Return Me.IsNull(Me.tableAttachDocTbl.AttachLedgerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAttachLedgerNull()
            Me(Me.tableAttachDocTbl.AttachLedgerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAttachImageNull() As Boolean
            Return Me.IsNull(Me.tableAttachDocTbl.AttachImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAttachImageNull()
            Me(Me.tableAttachDocTbl.AttachImageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BatchHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableBatchHead As BatchHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBatchHead = CType(Me.Table,BatchHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchID() As Integer
            Get
                Return CType(Me(Me.tableBatchHead.BatchIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBatchHead.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCode' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchPackingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchPackingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchPackingDate' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchPackingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchExpiry' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchItemName' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchItemNameOlang() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchItemNameOlangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchItemNameOlang' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchItemNameOlangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchItemCode' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchItemBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchItemBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchItemBarcode' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchItemBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchCost' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchRetail() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchRetailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchRetail' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchRetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchWholsale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchWholsaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchWholsale' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchWholsaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchMRP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchMRPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchMRP' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchMRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchAvailableQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchAvailableQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchAvailableQty' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchAvailableQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchStkIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchStkINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchStkIN' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchStkINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchStkOUT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchStkOUTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchStkOUT' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchStkOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchRetailPlusTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchRetailPlusTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchRetailPlusTax' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchRetailPlusTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchSection' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchSectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchLastCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchLastCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchLastCost' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchLastCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BatchLandingCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBatchHead.BatchLandingCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchLandingCost' in table 'BatchHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBatchHead.BatchLandingCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBatchCodeNull() As Boolean
            Return Me.IsNull(Me.tableBatchHead.BatchCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBatchCodeNull()
            Me(Me.tableBatchHead.BatchCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBatchPackingDateNull() As Boolean
            Return Me.IsNull(Me.tableBatchHead.BatchPackingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBatchPackingDateNull()
            Me(Me.tableBatchHead.BatchPackingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBatchExpiryNull() As Boolean
            Return Me.IsNull(Me.tableBatchHead.BatchExpiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBatchExpiryNull()
            Me(Me.tableBatchHead.BatchExpiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBatchItemNameNull() As Boolean
            Return Me.IsNull(Me.tableBatchHead.BatchItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBatchItemNameNull()
            Me(Me.tableBatchHead.BatchItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsBatchItemNameOlangNull() As Boolean
            Return Me.IsNull(Me.tableBatchHead.BatchItemNameOlangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetBatchItemNameOlangNull()
            Me(Me.tableBatchHead.BatchItemNameOlangColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
