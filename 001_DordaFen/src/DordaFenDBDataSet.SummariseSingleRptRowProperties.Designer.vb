Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SummariseSingleRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumUser' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumTotalQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumTotalQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumTotalQty' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumTotalQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumGrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumGrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumGrandTotal' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumDiscount' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumTaxableAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumTaxableAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumTaxableAmt' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumTaxableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumNonTaxableAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumNonTaxableAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumNonTaxableAmt' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumNonTaxableAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumTax' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumNetAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumNetAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumNetAmount' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumNetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOP' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOPCashAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPCashACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOPCashAC' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPCashACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOPCashAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPCashAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOPCashAmt' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPCashAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOPBankAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPBankACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOPBankAC' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPBankACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOPBankAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPBankAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOPBankAmt' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPBankAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOPCreditAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPCreditACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOPCreditAC' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPCreditACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumMOPCreditAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumMOPCreditAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumMOPCreditAmt' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumMOPCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumExtraAccount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumExtraAccountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumExtraAccount' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumExtraAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumExtraACDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumExtraACDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumExtraACDetails' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumExtraACDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumExtraAccAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumExtraAccAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumExtraAccAmt' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumExtraAccAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumNetMinExtraAcc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumNetMinExtraAccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumNetMinExtraAcc' in table 'SummariseSingleRpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumNetMinExtraAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumNarration' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumImportingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumImportingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumImportingStatus' in table 'SummariseSingleRpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumImportingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumSGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumSGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumSGST' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumSGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumCGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumCGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCGST' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumCGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumIGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumIGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumIGST' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumIGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumCess() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumCessColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCess' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumCessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumPartyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumPartyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumPartyState' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumPartyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumStateCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumStateCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumStateCode' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumStateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumTransactionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumTransactionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumTransactionType' in table 'SummariseSingleRpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumTransactionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumBusinessType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumBusinessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumBusinessType' in table 'SummariseSingleRpt' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumBusinessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SumPrifit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummariseSingleRpt.SumPrifitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumPrifit' in table 'SummariseSingleRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummariseSingleRpt.SumPrifitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumDateNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumDateNull()
            Me(Me.tableSummariseSingleRpt.SumDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumVoucherNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumVoucherNull()
            Me(Me.tableSummariseSingleRpt.SumVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumVoucherTypeNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumVoucherTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumVoucherTypeNull()
            Me(Me.tableSummariseSingleRpt.SumVoucherTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumBranchNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumBranchNull()
            Me(Me.tableSummariseSingleRpt.SumBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumDestBranchNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumDestBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumDestBranchNull()
            Me(Me.tableSummariseSingleRpt.SumDestBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumInvNoNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumInvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumInvNoNull()
            Me(Me.tableSummariseSingleRpt.SumInvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumPartyNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumPartyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSumPartyNull()
            Me(Me.tableSummariseSingleRpt.SumPartyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSumTaxNoNull() As Boolean
            Return Me.IsNull(Me.tableSummariseSingleRpt.SumTaxNoColumn)
        End Function
        
    End Class
    
End Class
