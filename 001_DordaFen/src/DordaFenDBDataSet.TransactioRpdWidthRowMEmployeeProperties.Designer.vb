Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactioRpdWidthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEmployee' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MMop() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MMopColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMop' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MMopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUser' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItem' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItemOthLang() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MItemOthLangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItemOthLang' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MItemOthLangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MItemCode' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBarcode' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MModeofitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MModeofitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MModeofitem' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MModeofitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUnit' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCategory' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MManufacturer' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRack' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MBatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MBatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchCode' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MBatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MExpDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MExpDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MExpDate' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxClass' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxPer' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MQty' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRate' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MDiscPerPerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MDiscPerPerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDiscPerPerQty' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MDiscPerPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MDiscAmtPerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MDiscAmtPerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDiscAmtPerItem' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MDiscAmtPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxableRatePerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxableRatePerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxableRatePerItem' in table 'TransactioRpdWidth' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxableRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxRatePerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxRatePerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxRatePerItem' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxableRateWithTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxableRateWithTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxableRateWithTax' in table 'TransactioRpdWidth' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxableRateWithTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MGrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MGrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGrandTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MDiscTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MDiscTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDiscTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MDiscTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxableTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxableTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxableTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxableTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MTaxTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MTaxTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MNetTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MNetTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MNetTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MCostRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MCostRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCostRate' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MCostRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MProfitPerQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MProfitPerQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProfitPerQty' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MProfitPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MProfitTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MProfitTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProfitTotal' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MProfitTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MLineDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MLineDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MLineDescription' in table 'TransactioRpdWidth' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MLineDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MImportStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MImportStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MImportStatus' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MImportStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDate' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSVC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSVCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSVC' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSVCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSType' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property MSBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactioRpdWidth.MSBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSBranch' in table 'TransactioRpdWidth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactioRpdWidth.MSBranchColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
