Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ItemHeadTblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalInValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalInValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalInValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalInValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalOutValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalOutValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalOutValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalOutValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningPendingInQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningPendingInQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningPendingInQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningPendingInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningPendingOutQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningPendingOutQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningPendingOutQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningPendingOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningPendingQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningPendingQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningPendingQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningPendingQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningPendingInValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningPendingInValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningPendingInValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningPendingInValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningPendingOutValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningPendingOutValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningPendingOutValue' in table 'ItemHeadTbl' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningPendingOutValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OpeningPendingValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.OpeningPendingValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningPendingValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.OpeningPendingValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodPendingInQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodPendingInQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodPendingInQty' in table 'ItemHeadTbl' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodPendingInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodPendingOutQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodPendingOutQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodPendingOutQty' in table 'ItemHeadTbl' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodPendingOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodPendingQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodPendingQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodPendingQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodPendingQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodPendingInValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodPendingInValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodPendingInValue' in table 'ItemHeadTbl' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodPendingInValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodPendingOutValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodPendingOutValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodPendingOutValue' in table 'ItemHeadTbl' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodPendingOutValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CurrentPeriodPendingValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.CurrentPeriodPendingValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentPeriodPendingValue' in table 'ItemHeadTbl' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.CurrentPeriodPendingValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalPendingInQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalPendingInQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPendingInQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalPendingInQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalPendingOutQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalPendingOutQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPendingOutQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalPendingOutQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalPendingQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalPendingQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPendingQty' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalPendingQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalPendingInValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalPendingInValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPendingInValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalPendingInValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalPendingOutValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalPendingOutValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPendingOutValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalPendingOutValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property TotalPendingValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableItemHeadTbl.TotalPendingValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalPendingValue' in table 'ItemHeadTbl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableItemHeadTbl.TotalPendingValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemNameNull()
            Me(Me.tableItemHeadTbl.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemNameOthLangNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemNameOthLangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemNameOthLangNull()
            Me(Me.tableItemHeadTbl.ItemNameOthLangColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemCodeNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemCodeNull()
            Me(Me.tableItemHeadTbl.ItemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemBarcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemBarcodeNull()
            Me(Me.tableItemHeadTbl.ItemBarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemModeNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemModeNull()
            Me(Me.tableItemHeadTbl.ItemModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemUnitNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemUnitNull()
            Me(Me.tableItemHeadTbl.ItemUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemUnitConvNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemUnitConvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemUnitConvNull()
            Me(Me.tableItemHeadTbl.ItemUnitConvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemCategoryNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemCategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemCategoryNull()
            Me(Me.tableItemHeadTbl.ItemCategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemManufacturerNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemManufacturerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemManufacturerNull()
            Me(Me.tableItemHeadTbl.ItemManufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemRackNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemRackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemRackNull()
            Me(Me.tableItemHeadTbl.ItemRackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemCostRateNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemCostRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemCostRateNull()
            Me(Me.tableItemHeadTbl.ItemCostRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemSaleRateNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemSaleRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemSaleRateNull()
            Me(Me.tableItemHeadTbl.ItemSaleRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemWholesaleRateNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemWholesaleRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemWholesaleRateNull()
            Me(Me.tableItemHeadTbl.ItemWholesaleRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemMRPRateNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemMRPRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemMRPRateNull()
            Me(Me.tableItemHeadTbl.ItemMRPRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemTAXClassNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemTAXClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemTAXClassNull()
            Me(Me.tableItemHeadTbl.ItemTAXClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemTotalVatPerNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemTotalVatPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemTotalVatPerNull()
            Me(Me.tableItemHeadTbl.ItemTotalVatPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemPurchaseVatPerNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemPurchaseVatPerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetItemPurchaseVatPerNull()
            Me(Me.tableItemHeadTbl.ItemPurchaseVatPerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsItemSalesVatPerNull() As Boolean
            Return Me.IsNull(Me.tableItemHeadTbl.ItemSalesVatPerColumn)
        End Function
        
    End Class
    
End Class
