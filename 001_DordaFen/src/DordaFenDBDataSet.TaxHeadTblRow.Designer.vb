Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TaxHeadTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxHeadTbl.CGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CGSTPer' in table 'TaxHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxHeadTbl.CGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxHeadTbl.SGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGSTPer' in table 'TaxHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxHeadTbl.SGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property IGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxHeadTbl.IGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IGSTPer' in table 'TaxHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxHeadTbl.IGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CessPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTaxHeadTbl.CessPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CessPer' in table 'TaxHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxHeadTbl.CessPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TCDiscription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaxHeadTbl.TCDiscriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCDiscription' in table 'TaxHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaxHeadTbl.TCDiscriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTaxSpecifcIDNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.TaxSpecifcIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTaxSpecifcIDNull()
            Me(Me.tableTaxHeadTbl.TaxSpecifcIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsPurchaseVATPerNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.PurchaseVATPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetPurchaseVATPerNull()
            Me(Me.tableTaxHeadTbl.PurchaseVATPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSalesVatPerNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.SalesVatPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSalesVatPerNull()
            Me(Me.tableTaxHeadTbl.SalesVatPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCGSTPerNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.CGSTPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCGSTPerNull()
            Me(Me.tableTaxHeadTbl.CGSTPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSGSTPerNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.SGSTPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSGSTPerNull()
            Me(Me.tableTaxHeadTbl.SGSTPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsIGSTPerNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.IGSTPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetIGSTPerNull()
            Me(Me.tableTaxHeadTbl.IGSTPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCessPerNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.CessPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetCessPerNull()
            Me(Me.tableTaxHeadTbl.CessPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTCDiscriptionNull() As Boolean
            Return Me.IsNull(Me.tableTaxHeadTbl.TCDiscriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTCDiscriptionNull()
            Me(Me.tableTaxHeadTbl.TCDiscriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TransactionSingleTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactionSingleTBL As TransactionSingleTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactionSingleTBL = CType(Me.Table,TransactionSingleTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSID() As Integer
            Get
                Return CType(Me(Me.tableTransactionSingleTBL.MSIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSVoucherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSVoucherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSVoucherName' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSVoucherNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSVoucherType' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSInvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSInvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSInvNo' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSParyt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSParytColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSParyt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSParytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxNo' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSReference' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDate' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTime() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTimeColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTime' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPriceList' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSEmployee' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSUser' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSBranch' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTotalQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTotalQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotalQty' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTotalQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSSgstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSSgstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSgstTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSSgstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCgstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCgstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCgstTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCgstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSIgstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSIgstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSIgstTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSIgstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCessTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCessTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCessTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCessTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSGrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSGrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSGrandTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDiscountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSDiscountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDiscountTotal' in table 'TransactionSingleTBL' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTaxableAmtTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxableAmtTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxableAmtTotal' in table 'TransactionSingleTBL' is DBNull." &
                            "",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxableAmtTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNetTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSNetTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNetTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSProfitTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSProfitTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSProfitTotal' in table 'TransactionSingleTBL' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSProfitTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
