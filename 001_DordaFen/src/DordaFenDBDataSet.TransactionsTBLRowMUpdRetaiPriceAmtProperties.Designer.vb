Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionsTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUpdRetaiPriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUpdRetaiPriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUpdRetaiPriceAmt' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUpdRetaiPriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUpdWholesalePricePer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUpdWholesalePricePerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUpdWholesalePricePer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUpdWholesalePricePerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUpdWholesalePriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUpdWholesalePriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUpdWholesalePriceAmt' in table 'TransactionsTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUpdWholesalePriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUpdMRPPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUpdMRPPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUpdMRPPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUpdMRPPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUpdMRPAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUpdMRPAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUpdMRPAmt' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUpdMRPAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSection' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MSectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MServiceReminder() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MServiceReminderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MServiceReminder' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MServiceReminderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MServiceRemindDays() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MServiceRemindDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MServiceRemindDays' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MServiceRemindDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MServiceDueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MServiceDueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MServiceDueDate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MServiceDueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MDueTittle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MDueTittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDueTittle' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MDueTittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MNonTaxableValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MNonTaxableValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MNonTaxableValue' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MNonTaxableValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOrderType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MOrderTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOrderType' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MOrderTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSOrderRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MSOrderRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSOrderRef' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MSOrderRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MProfitPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MProfitPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProfitPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MProfitPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MFreeQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MFreeQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MFreeQty' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MFreeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MFreeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MFreeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MFreeAmt' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MFreeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MFreePandL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MFreePandLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MFreePandL' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MFreePandLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCountedQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCountedQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCountedQty' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCountedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MNetCosting() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MNetCostingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MNetCosting' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MNetCostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCoxtPlusTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCoxtPlusTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCoxtPlusTax' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCoxtPlusTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MOrderID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MOrderIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOrderID' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MPrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MPrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPrint' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUnitCostInclVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUnitCostInclVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUnitCostInclVAT' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUnitCostInclVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTotalCostInclVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTotalCostInclVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTotalCostInclVAT' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTotalCostInclVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUnitSalesinclVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUnitSalesinclVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUnitSalesinclVAT' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUnitSalesinclVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTotalSalesinclVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTotalSalesinclVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTotalSalesinclVAT' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTotalSalesinclVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUnitProfitAsInclVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUnitProfitAsInclVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUnitProfitAsInclVAT' in table 'TransactionsTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUnitProfitAsInclVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTotalProfitAsInclVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTotalProfitAsInclVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTotalProfitAsInclVAT' in table 'TransactionsTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTotalProfitAsInclVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MKOTPass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MKOTPassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MKOTPass' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MKOTPassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MStockInHand() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MStockInHandColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MStockInHand' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MStockInHandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRebatePer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRebatePerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRebatePer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRebatePerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRebateAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRebateAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRebateAmt' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRebateAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRebateSupplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRebateSupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRebateSupplier' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRebateSupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTotalAfterDisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTotalAfterDiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTotalAfterDisc' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTotalAfterDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MLastCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MLastCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLastCost' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MLastCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MLastCostTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MLastCostTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLastCostTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MLastCostTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
