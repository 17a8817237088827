Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactioRpdWidthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSInvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSInvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSInvNo' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSParty' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxNo' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPriceList' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSEmployee' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSUser' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTotQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSTotQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotQty' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSTotQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSGrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSGrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSGrandTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDiscount' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTaxable() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSTaxableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxable' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTax' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNetAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSNetAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNetAmt' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSNetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSProfit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSProfitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSProfit' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOP' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCashAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPCashACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCashAC' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPCashACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCashAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPCashAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCashAmt' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPCashAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPBankAc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPBankAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPBankAc' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPBankAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPBankAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPBankAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPBankAmt' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPBankAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCreditAc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPCreditAcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCreditAc' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPCreditAcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCreditAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSMOPCreditAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCreditAmt' in table 'TransactioRpdWidth' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSMOPCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSExtraAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSExtraAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAcc' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSExtraAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSExtraAccDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSExtraAccDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccDetails' in table 'TransactioRpdWidth' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSExtraAccDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSExtraAccAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSExtraAccAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccAmt' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSExtraAccAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNarration' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNetMinExtraAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSNetMinExtraAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNetMinExtraAcc' in table 'TransactioRpdWidth' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSNetMinExtraAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDestBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSDestBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDestBranch' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSDestBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSImportingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSImportingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSImportingStatus' in table 'TransactioRpdWidth' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSImportingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsComonVcNameNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.ComonVcNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetComonVcNameNull()
            Me(Me.tableTransactioRpdWidth.ComonVcNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMDateNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMDateNull()
            Me(Me.tableTransactioRpdWidth.MDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMBranchNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMBranchNull()
            Me(Me.tableTransactioRpdWidth.MBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMVoucherNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMVoucherNull()
            Me(Me.tableTransactioRpdWidth.MVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MVoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMVoucherTypeNull()
            Me(Me.tableTransactioRpdWidth.MVoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMInvNoNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMInvNoNull()
            Me(Me.tableTransactioRpdWidth.MInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMPartyNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MPartyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMPartyNull()
            Me(Me.tableTransactioRpdWidth.MPartyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMTaxNoNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MTaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMTaxNoNull()
            Me(Me.tableTransactioRpdWidth.MTaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMRefNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMRefNull()
            Me(Me.tableTransactioRpdWidth.MRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMPriceListNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MPriceListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetMPriceListNull()
            Me(Me.tableTransactioRpdWidth.MPriceListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsMEmployeeNull() As Boolean
            Return Me.IsNull(Me.tableTransactioRpdWidth.MEmployeeColumn)
        End Function
        
    End Class
    
End Class
