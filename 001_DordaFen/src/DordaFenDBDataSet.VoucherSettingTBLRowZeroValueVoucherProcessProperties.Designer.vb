Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherSettingTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZeroValueVoucherProcess() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.ZeroValueVoucherProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZeroValueVoucherProcess' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.ZeroValueVoucherProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ChaingeVCDateAndTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.ChaingeVCDateAndTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChaingeVCDateAndTime' in table 'VoucherSettingTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.ChaingeVCDateAndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Costing() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.CostingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Costing' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.CostingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSAction() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.SMSActionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSAction' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.SMSActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.SMSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSText' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.SMSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PartySelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PartySelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartySelection' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PartySelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefaultItemSearchMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefaultItemSearchModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultItemSearchMode' in table 'VoucherSettingTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefaultItemSearchModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EditRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.EditRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditRate' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.EditRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ZeroValueItemEntry() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.ZeroValueItemEntryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZeroValueItemEntry' in table 'VoucherSettingTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.ZeroValueItemEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property NegativeStockProcess() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.NegativeStockProcessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NegativeStockProcess' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.NegativeStockProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefaultPrintTemplate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefaultPrintTemplateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultPrintTemplate' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefaultPrintTemplateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VoucherHead() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.VoucherHeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherHead' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.VoucherHeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VCToHead() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.VCToHeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCToHead' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.VCToHeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VCNoHead() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.VCNoHeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCNoHead' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.VCNoHeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefix' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suffix' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LastINVNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.LastINVNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastINVNo' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.LastINVNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TandC() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.TandCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TandC' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.TandCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefPriceList' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefEmployee' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefMOP' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchItemName' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchDefLang() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchDefLangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchDefLang' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchDefLangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchItemCode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchBarcode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchCost' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchRetail() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchRetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchRetail' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchRetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchWholeSale() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchWholeSaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchWholeSale' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchWholeSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSearchMRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSearchMRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSearchMRP' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSearchMRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property LastVcNoB() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.LastVcNoBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastVcNoB' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.LastVcNoBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TaxCalcMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.TaxCalcModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCalcMode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.TaxCalcModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WItemDescription' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WImportingReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WImportingReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WImportingReference' in table 'VoucherSettingTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WImportingReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WPartyItemReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WPartyItemReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPartyItemReference' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WPartyItemReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WWarranty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WWarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WWarranty' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WWarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCountryOfOrigin' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCountryOfOriginColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
