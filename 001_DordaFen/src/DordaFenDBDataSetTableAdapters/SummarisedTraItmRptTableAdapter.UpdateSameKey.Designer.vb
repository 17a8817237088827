Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class SummarisedTraItmRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                    ByVal SummDate As Global.System.Nullable(Of Date),  _
                    ByVal SummBranch As String,  _
                    ByVal SummVoucher As String,  _
                    ByVal SummVoucherType As String,  _
                    ByVal SummInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal SummParty As String,  _
                    ByVal SummTaxNo As String,  _
                    ByVal SummReference As String,  _
                    ByVal SummPriceList As String,  _
                    ByVal SummEmployee As String,  _
                    ByVal SummMOP As String,  _
                    ByVal SummUser As String,  _
                    ByVal SummItemName As String,  _
                    ByVal SummItemOthLang As String,  _
                    ByVal SummItemCode As String,  _
                    ByVal SummBarcode As String,  _
                    ByVal SummModeOfItem As String,  _
                    ByVal SummUnit As String,  _
                    ByVal SummCategory As String,  _
                    ByVal SummManufacturer As String,  _
                    ByVal SummRack As String,  _
                    ByVal SummSection As String,  _
                    ByVal SummSummCountryOfOrigin As String,  _
                    ByVal SummBatchCode As String,  _
                    ByVal SummExpiryDate As Global.System.Nullable(Of Date),  _
                    ByVal SummTaxClass As String,  _
                    ByVal SummTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal SummQty As Global.System.Nullable(Of Decimal),  _
                    ByVal SummRate As Global.System.Nullable(Of Decimal),  _
                    ByVal SummDiscountPerPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal SummDiscountAmtPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal SummTaxableRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal SummTaxRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal SummTaxableRateWithTax As Global.System.Nullable(Of Decimal),  _
                    ByVal SummSGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal SummSGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal SummCGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal SummCGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal SummIGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal SummIGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal SummCessPer As Global.System.Nullable(Of Decimal),  _
                    ByVal SummCessAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal SummGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal SummDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal SummTaxableTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal SummTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal SummNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal SummLineDescription As String,  _
                    ByVal SummImportingStatus As String,  _
                    ByVal SummCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal SummProfitPerqty As Global.System.Nullable(Of Decimal),  _
                    ByVal SummProfitTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SMTID As Integer,  _
                    ByVal Original_SummDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SummBranch As String,  _
                    ByVal Original_SummVoucher As String,  _
                    ByVal Original_SummVoucherType As String,  _
                    ByVal Original_SummInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SummParty As String,  _
                    ByVal Original_SummTaxNo As String,  _
                    ByVal Original_SummPriceList As String,  _
                    ByVal Original_SummEmployee As String,  _
                    ByVal Original_SummMOP As String,  _
                    ByVal Original_SummUser As String,  _
                    ByVal Original_SummItemName As String,  _
                    ByVal Original_SummItemOthLang As String,  _
                    ByVal Original_SummItemCode As String,  _
                    ByVal Original_SummBarcode As String,  _
                    ByVal Original_SummModeOfItem As String,  _
                    ByVal Original_SummUnit As String,  _
                    ByVal Original_SummCategory As String,  _
                    ByVal Original_SummManufacturer As String,  _
                    ByVal Original_SummRack As String,  _
                    ByVal Original_SummSection As String,  _
                    ByVal Original_SummSummCountryOfOrigin As String,  _
                    ByVal Original_SummBatchCode As String,  _
                    ByVal Original_SummExpiryDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_SummTaxClass As String,  _
                    ByVal Original_SummTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummDiscountPerPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummDiscountAmtPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummTaxableRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummTaxRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummTaxableRateWithTax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummSGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummSGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummCGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummCGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummIGSTPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummIGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummCessPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummCessAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummTaxableTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummImportingStatus As String,  _
                    ByVal Original_SummCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummProfitPerqty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SummProfitTotal As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(SummDate, SummBranch, SummVoucher, SummVoucherType, SummInvNo, SummParty, SummTaxNo, SummReference, SummPriceList, SummEmployee, SummMOP, SummUser, SummItemName, SummItemOthLang, SummItemCode, SummBarcode, SummModeOfItem, SummUnit, SummCategory, SummManufacturer, SummRack, SummSection, SummSummCountryOfOrigin, SummBatchCode, SummExpiryDate, SummTaxClass, SummTaxPer, SummQty, SummRate, SummDiscountPerPerItem, SummDiscountAmtPerItem, SummTaxableRatePerItem, SummTaxRatePerItem, SummTaxableRateWithTax, SummSGSTPer, SummSGSTAmt, SummCGSTPer, SummCGSTAmt, SummIGSTPer, SummIGSTAmt, SummCessPer, SummCessAmt, SummGrandTotal, SummDiscountTotal, SummTaxableTotal, SummTaxTotal, SummNetTotal, SummLineDescription, SummImportingStatus, SummCostRate, SummProfitPerqty, SummProfitTotal, Original_SMTID, Original_SummDate, Original_SummBranch, Original_SummVoucher, Original_SummVoucherType, Original_SummInvNo, Original_SummParty, Original_SummTaxNo, Original_SummPriceList, Original_SummEmployee, Original_SummMOP, Original_SummUser, Original_SummItemName, Original_SummItemOthLang, Original_SummItemCode, Original_SummBarcode, Original_SummModeOfItem, Original_SummUnit, Original_SummCategory, Original_SummManufacturer, Original_SummRack, Original_SummSection, Original_SummSummCountryOfOrigin, Original_SummBatchCode, Original_SummExpiryDate, Original_SummTaxClass, Original_SummTaxPer, Original_SummQty, Original_SummRate, Original_SummDiscountPerPerItem, Original_SummDiscountAmtPerItem, Original_SummTaxableRatePerItem, Original_SummTaxRatePerItem, Original_SummTaxableRateWithTax, Original_SummSGSTPer, Original_SummSGSTAmt, Original_SummCGSTPer, Original_SummCGSTAmt, Original_SummIGSTPer, Original_SummIGSTAmt, Original_SummCessPer, Original_SummCessAmt, Original_SummGrandTotal, Original_SummDiscountTotal, Original_SummTaxableTotal, Original_SummTaxTotal, Original_SummNetTotal, Original_SummImportingStatus, Original_SummCostRate, Original_SummProfitPerqty, Original_SummProfitTotal, Original_SMTID)
        End Function
    End Class
    
End Namespace
