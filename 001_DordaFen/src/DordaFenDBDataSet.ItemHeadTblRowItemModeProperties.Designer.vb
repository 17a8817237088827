Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ItemHeadTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMode' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemUnit' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemUnitConv() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemUnitConvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemUnitConv' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemUnitConvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCategory' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemManufacturer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRack' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemCostRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemCostRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCostRate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemCostRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemSaleRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemSaleRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSaleRate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemSaleRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemWholesaleRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemWholesaleRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemWholesaleRate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemWholesaleRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemMRPRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemMRPRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMRPRate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemMRPRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemTAXClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemTAXClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTAXClass' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemTAXClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemTotalVatPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemTotalVatPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTotalVatPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemTotalVatPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemPurchaseVatPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemPurchaseVatPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemPurchaseVatPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemPurchaseVatPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemSalesVatPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemSalesVatPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSalesVatPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemSalesVatPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemSGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemSGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSGSTPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemSGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemCGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemCGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCGSTPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemCGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemIGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemIGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemIGSTPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemIGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemCESSPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemCESSPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCESSPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemCESSPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemImage' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDescription' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemReOrderLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemReOrderLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemReOrderLevel' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemReOrderLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDeActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemDeActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDeActive' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemDeActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDiscountPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemDiscountPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscountPer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemDiscountPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemFollowUp() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemFollowUpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemFollowUp' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemFollowUpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemBatchStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemBatchStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemBatchStatus' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemBatchStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemAvailableQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemAvailableQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemAvailableQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemAvailableQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemStockValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemStockValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemStockValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemStockValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemWarranty() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemWarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemWarranty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemWarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemCountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemCountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCountryOfOrigin' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemCountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemMinMaxStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemMinMaxStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMinMaxStatus' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemMinMaxStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemMinRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemMinRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMinRate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemMinRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemMaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemMaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMaxRate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemMaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ReOrderCalc() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ReOrderCalcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReOrderCalc' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ReOrderCalcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property StockIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.StockINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIN' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.StockINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property StockOUT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.StockOUTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockOUT' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.StockOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSection' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemSectionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
