Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLTraItmRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiCessAmtNull()
            Me(Me.tableCLTraItmRpt.iCessAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiGrandTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iGrandTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiGrandTotalNull()
            Me(Me.tableCLTraItmRpt.iGrandTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiDiscountTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iDiscountTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiDiscountTotalNull()
            Me(Me.tableCLTraItmRpt.iDiscountTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiTaxableTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iTaxableTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiTaxableTotalNull()
            Me(Me.tableCLTraItmRpt.iTaxableTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiTaxTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iTaxTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiTaxTotalNull()
            Me(Me.tableCLTraItmRpt.iTaxTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiNetTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iNetTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiNetTotalNull()
            Me(Me.tableCLTraItmRpt.iNetTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiLineDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iLineDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiLineDescriptionNull()
            Me(Me.tableCLTraItmRpt.iLineDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiImportingStatusNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iImportingStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiImportingStatusNull()
            Me(Me.tableCLTraItmRpt.iImportingStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiCostRateNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iCostRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiCostRateNull()
            Me(Me.tableCLTraItmRpt.iCostRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiProfitPerqtyNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iProfitPerqtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiProfitPerqtyNull()
            Me(Me.tableCLTraItmRpt.iProfitPerqtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiProfitTotalNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iProfitTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiProfitTotalNull()
            Me(Me.tableCLTraItmRpt.iProfitTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiProfitPerNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iProfitPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiProfitPerNull()
            Me(Me.tableCLTraItmRpt.iProfitPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiFreeQtyNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iFreeQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiFreeQtyNull()
            Me(Me.tableCLTraItmRpt.iFreeQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiFreeAmtNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iFreeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiFreeAmtNull()
            Me(Me.tableCLTraItmRpt.iFreeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiNonTaxableAmtNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iNonTaxableAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiNonTaxableAmtNull()
            Me(Me.tableCLTraItmRpt.iNonTaxableAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsiStockInHandNull() As Boolean
            Return Me.IsNull(Me.tableCLTraItmRpt.iStockInHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetiStockInHandNull()
            Me(Me.tableCLTraItmRpt.iStockInHandColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CLTraSingleRptRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLTraSingleRpt As CLTraSingleRptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLTraSingleRpt = CType(Me.Table,CLTraSingleRptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CLSRID() As Integer
            Get
                Return CType(Me(Me.tableCLTraSingleRpt.CLSRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.CLSRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDate' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SVoucher' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SVoucherType' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SBranch' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SDestBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SDestBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDestBranch' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SDestBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SInvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SInvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SInvNo' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SParty' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property STaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.STaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STaxNo' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.STaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SReference' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPriceList' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEmployee' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUser' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property STotalQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.STotalQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STotalQty' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.STotalQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SGrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SGrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SGrandTotal' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDiscount' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property STaxableAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.STaxableAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STaxableAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.STaxableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SNonTaxableAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SNonTaxableAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNonTaxableAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SNonTaxableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property STax() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.STaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STax' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.STaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SNetAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SNetAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNetAmount' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOP' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOPCashAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPCashACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOPCashAC' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPCashACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMOPCashAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraSingleRpt.SMOPCashAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMOPCashAmt' in table 'CLTraSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraSingleRpt.SMOPCashAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
