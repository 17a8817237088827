Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSModeOfPayment As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSModeOfPaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSModeOfPayment' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSModeOfPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCashAccount As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCashAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCashAccount' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCashAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCashAmt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCashAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCashAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCashAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPBankAccount As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPBankAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPBankAccount' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPBankAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPBankAmt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPBankAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPBankAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPBankAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCreditAccount As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCreditAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCreditAccount' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCreditAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSMOPCreditAmt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCreditAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCreditAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSExtraAccounts As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSExtraAccountsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccounts' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSExtraAccountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSExtraAccDetails As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSExtraAccDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccDetails' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSExtraAccDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNarration As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNarration' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSImportingStatus As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSImportingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSImportingStatus' in table 'TransactionSingleTBL' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSImportingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSAmtInwords As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSAmtInwordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSAmtInwords' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSAmtInwordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCollectedAmt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCollectedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCollectedAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCollectedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSBalanceAmt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSBalanceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSBalanceAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSBalanceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSExtraAccAmt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSExtraAccAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSExtraAccAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNetMinExtraAcc As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSNetMinExtraAccColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNetMinExtraAcc' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSNetMinExtraAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDestinationBranch As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSDestinationBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDestinationBranch' in table 'TransactionSingleTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSDestinationBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTransactionBranch As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTransactionBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTransactionBranch' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTransactionBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSProcessStatus As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSProcessStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSProcessStatus' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSProcessStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSStkLocation As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSStkLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSStkLocation' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSStkLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSStkDestLocation As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSStkDestLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSStkDestLocation' in table 'TransactionSingleTBL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSStkDestLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRoud As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRoudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRoud' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRoudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRoudSymbol As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRoudSymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRoudSymbol' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRoudSymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSProjectRef As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSProjectRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSProjectRef' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSProjectRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSArea As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSArea' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTotalCost As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTotalCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotalCost' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTAXCatShortNo As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTAXCatShortNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTAXCatShortNo' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTAXCatShortNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDateTime As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSDateTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDateTime' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSPartyState As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSPartyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPartyState' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSPartyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSPartyStateCode As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSPartyStateCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPartyStateCode' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSPartyStateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSGSTTransactonType As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSGSTTransactonTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSGSTTransactonType' in table 'TransactionSingleTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSGSTTransactonTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSGSTBusinessType As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSGSTBusinessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSGSTBusinessType' in table 'TransactionSingleTBL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSGSTBusinessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvCurrencyNM As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvCurrencyNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvCurrencyNM' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvCurrencyNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvCurrencyRate As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvCurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvCurrencyRate' in table 'TransactionSingleTBL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvPriceTotal As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvPriceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvPriceTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvPriceTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
