Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemHeadTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemServiceReminder() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemServiceReminderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemServiceReminder' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemServiceReminderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemServiceRemindDays() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemServiceRemindDaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemServiceRemindDays' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemServiceRemindDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemDueTittle() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemDueTittleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDueTittle' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemDueTittleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PriceList01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.PriceList01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList01' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.PriceList01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PriceList02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.PriceList02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList02' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.PriceList02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PriceList03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.PriceList03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList03' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.PriceList03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PriceList04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.PriceList04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList04' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.PriceList04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property PriceList05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.PriceList05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceList05' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.PriceList05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemRetailPlusTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemRetailPlusTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRetailPlusTax' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemRetailPlusTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemContinuation() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemContinuationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemContinuation' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemContinuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProductionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ProductionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductionDate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ProductionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryDate' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemAddons() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemAddonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemAddons' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemAddonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemAnywareSearch() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemAnywareSearchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemAnywareSearch' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemAnywareSearchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemSupplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemSupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSupplier' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemSupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemRebatePer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemRebatePerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemRebatePer' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemRebatePerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemLastCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemLastCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemLastCost' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemLastCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemAverageCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemAverageCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemAverageCost' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemAverageCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemLandingCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemLandingCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemLandingCost' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemLandingCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property FakeCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.FakeCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakeCost' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.FakeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ItemSort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.ItemSortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemSort' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.ItemSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningInQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningInQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningInQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningOutQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningOutQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningOutQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningInValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningInValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningInValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningInValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningOutValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningOutValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningOutValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningOutValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodInQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodInQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodInQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodOutQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodOutQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodOutQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodInValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodInValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodInValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodInValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodOutValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodOutValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodOutValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodOutValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalInQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalInQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalInQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalOutQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalOutQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalOutQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalQtyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
