Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherSettingTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WItemCode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WBarCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WBarCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBarCode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WBarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WMode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WUnit' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCategory' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WManufacurer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WManufacurerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WManufacurer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WManufacurerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WRack' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WBatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WBatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WBatchCode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WBatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WExpDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WExpDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WExpDate' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTaxClass' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WTaxPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WTaxPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTaxPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WQty' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WRate' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WDiscPerPerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WDiscPerPerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WDiscPerPerQty' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WDiscPerPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WDiscAmtPerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WDiscAmtPerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WDiscAmtPerQty' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WDiscAmtPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WTaxablePerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WTaxablePerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTaxablePerQty' in table 'VoucherSettingTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WTaxablePerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WTaxPerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WTaxPerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTaxPerQty' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WTaxPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WWithTaxPerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WWithTaxPerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WWithTaxPerQty' in table 'VoucherSettingTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WWithTaxPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSGSTPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSGSTPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSGSTPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WSGSTAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WSGSTAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSGSTAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WSGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCGSTPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCGSTPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCGSTPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCGSTAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCGSTAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCGSTAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIGSTPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WIGSTPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIGSTPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WIGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WIGSTAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WIGSTAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WIGSTAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WIGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCESSPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCESSPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCESSPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCESSPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WCESSAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WCESSAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WCESSAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WCESSAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WGrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WGrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WGrandTotal' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WDiscTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WDiscTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WDiscTotal' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WDiscTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WTaxableTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WTaxableTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTaxableTotal' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WTaxableTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WTaxTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WTaxTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WTaxTotal' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property WNetAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.WNetAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WNetAmt' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.WNetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PrintMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.PrintModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintMode' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.PrintModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property RestrictRePrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.RestrictRePrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RestrictRePrint' in table 'VoucherSettingTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.RestrictRePrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BillDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.BillDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillDiscount' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.BillDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDiscountPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.ItemDiscountPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountPer' in table 'VoucherSettingTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.ItemDiscountPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDiscountAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherSettingTBL.ItemDiscountAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountAmt' in table 'VoucherSettingTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherSettingTBL.ItemDiscountAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
