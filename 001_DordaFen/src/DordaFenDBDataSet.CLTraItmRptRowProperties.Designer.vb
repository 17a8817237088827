Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLTraItmRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCategory' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iManufacturer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iRack' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSection' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iSectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCountryOfOrigin' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iBatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iBatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iBatchCode' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iBatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iExpiryDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iExpiryDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iExpiryDate' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxClass' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxPer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iQty' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iRate' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iDiscountPerPerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iDiscountPerPerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDiscountPerPerItem' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iDiscountPerPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iDiscountAmtPerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iDiscountAmtPerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDiscountAmtPerItem' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iDiscountAmtPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxableRatePerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxableRatePerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxableRatePerItem' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxableRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxRatePerItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxRatePerItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxRatePerItem' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxableRateWithTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxableRateWithTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxableRateWithTax' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxableRateWithTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iSGSTPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iSGSTPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSGSTPer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iSGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iSGSTAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iSGSTAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iSGSTAmt' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iSGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCGSTPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCGSTPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCGSTPer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCGSTAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCGSTAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCGSTAmt' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iIGSTPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iIGSTPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iIGSTPer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iIGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iIGSTAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iIGSTAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iIGSTAmt' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iIGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCessPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCessPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCessPer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCessPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCessAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCessAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCessAmt' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCessAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iGrandTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iGrandTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iGrandTotal' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iDiscountTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iDiscountTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iDiscountTotal' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxableTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxableTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxableTotal' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxableTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iTaxTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iTaxTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTaxTotal' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iNetTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iNetTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iNetTotal' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iLineDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iLineDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iLineDescription' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iLineDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iImportingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iImportingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iImportingStatus' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iImportingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iCostRate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iCostRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iCostRate' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iCostRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iProfitPerqty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iProfitPerqtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iProfitPerqty' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iProfitPerqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iProfitTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iProfitTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iProfitTotal' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iProfitTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iProfitPer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iProfitPerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iProfitPer' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iProfitPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iFreeQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iFreeQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iFreeQty' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iFreeQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property iFreeAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLTraItmRpt.iFreeAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iFreeAmt' in table 'CLTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLTraItmRpt.iFreeAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
