Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionsTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTransactionBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTransactionBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTransactionBranch' in table 'TransactionsTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTransactionBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MProcessStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MProcessStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProcessStatus' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MProcessStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItemDescription' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MImportingReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MImportingReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MImportingReference' in table 'TransactionsTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MImportingReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MPartyItemReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MPartyItemReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPartyItemReference' in table 'TransactionsTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MPartyItemReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MWarranty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MWarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MWarranty' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MWarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCountryOfOrigin' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCustomize1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCustomize1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCustomize1' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCustomize1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCustomize2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCustomize2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCustomize2' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCustomize2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCustomize3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCustomize3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCustomize3' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCustomize3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MImportVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MImportVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MImportVoucher' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MImportVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MImportVoucherNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MImportVoucherNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MImportVoucherNo' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MImportVoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MImportVoucherReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MImportVoucherReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MImportVoucherReference' in table 'TransactionsTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MImportVoucherReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MImportVoucherDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MImportVoucherDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MImportVoucherDate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MImportVoucherDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MStkLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MStkLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MStkLocation' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MStkLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTransferVerify() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTransferVerifyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTransferVerify' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTransferVerifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MProjectRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MProjectRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProjectRef' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MProjectRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MArea() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MArea' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTotalCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTotalCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTotalCost' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTAXCatShortNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTAXCatShortNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTAXCatShortNo' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTAXCatShortNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRateExtraAddDivided() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRateExtraAddDividedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRateExtraAddDivided' in table 'TransactionsTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRateExtraAddDividedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTotalLandingCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTotalLandingCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTotalLandingCost' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTotalLandingCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MLandingCostPerUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MLandingCostPerUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLandingCostPerUnit' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MLandingCostPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MPartyState() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MPartyStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPartyState' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MPartyStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MPartyStateCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MPartyStateCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPartyStateCode' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MPartyStateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MGSTTransactonType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MGSTTransactonTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGSTTransactonType' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MGSTTransactonTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MGSTBusinessType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MGSTBusinessTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGSTBusinessType' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MGSTBusinessTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvCurrencyNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvCurrencyNMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvCurrencyNM' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvCurrencyNMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvCurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvCurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvCurrencyRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvCurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvItemRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvItemRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvItemRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvItemRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvPriceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvPriceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvPriceTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvPriceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvDiscTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvDiscTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvDiscTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvDiscTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvNetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvNetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvNetPrice' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvNetPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvTaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvTaxTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MConvNetTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MConvNetTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MConvNetTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MConvNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUpdRetaiPricePer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUpdRetaiPricePerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUpdRetaiPricePer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUpdRetaiPricePerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
