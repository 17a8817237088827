Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherSettingTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCustomize1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCustomize1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCustomize1' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCustomize1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCustomize2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCustomize2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCustomize2' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCustomize2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCustomize3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCustomize3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCustomize3' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCustomize3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefaultStkLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefaultStkLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultStkLocation' in table 'VoucherSettingTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefaultStkLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MinMaxPriceVouchers() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.MinMaxPriceVouchersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinMaxPriceVouchers' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.MinMaxPriceVouchersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSendingMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.SMSSendingModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSendingMode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.SMSSendingModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefTAXCatShortNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefTAXCatShortNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefTAXCatShortNo' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefTAXCatShortNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSTemplateID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.SMSTemplateIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSTemplateID' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.SMSTemplateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUpdRetailPricePer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUpdRetailPricePerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUpdRetailPricePer' in table 'VoucherSettingTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUpdRetailPricePerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUpdRetailPriceAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUpdRetailPriceAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUpdRetailPriceAmt' in table 'VoucherSettingTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUpdRetailPriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUpdWholesalePricePer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUpdWholesalePricePerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUpdWholesalePricePer' in table 'VoucherSettingTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUpdWholesalePricePerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUpdWholesalePriceAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUpdWholesalePriceAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUpdWholesalePriceAmt' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUpdWholesalePriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUpdMRPPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUpdMRPPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUpdMRPPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUpdMRPPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUpdMRPAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUpdMRPAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUpdMRPAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUpdMRPAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VoucherQRcode() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.VoucherQRcodeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherQRcode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.VoucherQRcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DefaultSearchFocus() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.DefaultSearchFocusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSearchFocus' in table 'VoucherSettingTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.DefaultSearchFocusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PrintPageSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PrintPageSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintPageSize' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PrintPageSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PageSizeTemplate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PageSizeTemplateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PageSizeTemplate' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PageSizeTemplateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PrintWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PrintWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintWidth' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PrintWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PrintHeight() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PrintHeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintHeight' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PrintHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property AutoSalesPriceUpdate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.AutoSalesPriceUpdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoSalesPriceUpdate' in table 'VoucherSettingTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.AutoSalesPriceUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PriceListSelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PriceListSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceListSelection' in table 'VoucherSettingTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PriceListSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCostRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCostRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCostRate' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCostRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WFreeQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WFreeQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WFreeQty' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WFreeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WFreeAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WFreeAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WFreeAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WFreeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property HoldTransaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.HoldTransactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoldTransaction' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.HoldTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCostPlusTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCostPlusTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCostPlusTax' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCostPlusTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemwisePrintSelection() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.ItemwisePrintSelectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemwisePrintSelection' in table 'VoucherSettingTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.ItemwisePrintSelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEmployee' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WLineDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WLineDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLineDescription' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WLineDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummarizeItemsOnBarcodeScan() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.SummarizeItemsOnBarcodeScanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummarizeItemsOnBarcodeScan' in table 'VoucherSettingTBL' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.SummarizeItemsOnBarcodeScanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WStockLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WStockLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WStockLocation' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WStockLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WPicture() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WPictureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WPicture' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WPictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WLandingCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WLandingCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLandingCost' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WLandingCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WAverageCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WAverageCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAverageCost' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WAverageCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WLastCost() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WLastCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WLastCost' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WLastCostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
