Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvDiscTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvDiscTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvDiscTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvDiscTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvNetPriceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvNetPriceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvNetPriceTotal' in table 'TransactionSingleTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvNetPriceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvTaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvTaxTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvNetTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvNetTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvNetTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSConvInwords() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSConvInwordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSConvInwords' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSConvInwordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MDueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MDueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDueDate' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MDueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef1' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef2' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef3' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef4' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef5' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef6' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef7' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef8' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef9' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSRef10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSRef10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSRef10' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSRef10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSNonTaxableValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSNonTaxableValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNonTaxableValue' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSNonTaxableValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSPartyMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSPartyMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPartyMob' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSPartyMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSPartyAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSPartyAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPartyAddress' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSPartyAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSOrderType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSOrderTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSOrderType' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSOrderTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSOrderRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSOrderRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSOrderRef' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSOrderRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSProfitPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSProfitPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSProfitPer' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSProfitPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSShift() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSShiftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSShift' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSShiftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSFreeQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSFreeQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSFreeQty' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSFreeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSFreeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSFreeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSFreeAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSFreeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSOrderID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSOrderIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSOrderID' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSTaxCalculationMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxCalculationModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxCalculationMode' in table 'TransactionSingleTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxCalculationModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsDate' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsDocNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsDocNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsDocNo' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsDocNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsCurrency' in table 'TransactionSingleTBL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsBillAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsBillAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsBillAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsBillAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsCIFValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsCIFValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsCIFValue' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsCIFValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsDuty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsDutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsDuty' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsTaxable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsTaxableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsTaxable' in table 'TransactionSingleTBL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsTaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsVAT' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSCustomsOtherCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCustomsOtherChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCustomsOtherCharges' in table 'TransactionSingleTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCustomsOtherChargesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
