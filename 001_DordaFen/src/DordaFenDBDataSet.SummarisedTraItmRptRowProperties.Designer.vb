Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SummarisedTraItmRptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummVoucher' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummVoucherType' in table 'SummarisedTraItmRpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummInvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummInvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummInvNo' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummParty() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummPartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummParty' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummPartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummTaxNo' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummReference' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummPriceList' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummEmployee' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummMOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummMOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummMOP' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummMOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummUser' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummItemName' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummItemOthLang() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummItemOthLangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummItemOthLang' in table 'SummarisedTraItmRpt' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummItemOthLangColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummItemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummItemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummItemCode' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummItemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummBarcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummBarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummBarcode' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummBarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummModeOfItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummModeOfItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummModeOfItem' in table 'SummarisedTraItmRpt' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummModeOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummUnit' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummCategory' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummManufacturer' in table 'SummarisedTraItmRpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummRack' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummSection() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummSectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummSection' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummSectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummSummCountryOfOrigin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummSummCountryOfOriginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummSummCountryOfOrigin' in table 'SummarisedTraItmRpt' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummSummCountryOfOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummBatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummBatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummBatchCode' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummBatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummExpiryDate' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummTaxClass' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummTaxPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummTaxPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummTaxPer' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummQty' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummRate' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummDiscountPerPerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummDiscountPerPerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummDiscountPerPerItem' in table 'SummarisedTraItmRpt' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummDiscountPerPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummDiscountAmtPerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummDiscountAmtPerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummDiscountAmtPerItem' in table 'SummarisedTraItmRpt' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummDiscountAmtPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummTaxableRatePerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummTaxableRatePerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummTaxableRatePerItem' in table 'SummarisedTraItmRpt' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummTaxableRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummTaxRatePerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummTaxRatePerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummTaxRatePerItem' in table 'SummarisedTraItmRpt' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummTaxRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummTaxableRateWithTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummTaxableRateWithTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummTaxableRateWithTax' in table 'SummarisedTraItmRpt' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummTaxableRateWithTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummSGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummSGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummSGSTPer' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummSGSTPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummSGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummSGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummSGSTAmt' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummSGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SummCGSTPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSummarisedTraItmRpt.SummCGSTPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SummCGSTPer' in table 'SummarisedTraItmRpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSummarisedTraItmRpt.SummCGSTPerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
