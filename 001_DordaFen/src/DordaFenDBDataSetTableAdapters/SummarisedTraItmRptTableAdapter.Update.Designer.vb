Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class SummarisedTraItmRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal SummDate As Global.System.Nullable(Of Date), ByVal SummBranch As String, ByVal SummVoucher As String, ByVal SummVoucherType As String, ByVal SummInvNo As Global.System.Nullable(Of Integer), ByVal SummParty As String, ByVal SummTaxNo As String, ByVal SummReference As String, ByVal SummPriceList As String, ByVal SummEmployee As String, ByVal SummMOP As String, ByVal SummUser As String, ByVal SummItemName As String, ByVal SummItemOthLang As String, ByVal SummItemCode As String, ByVal SummBarcode As String, ByVal SummModeOfItem As String, ByVal SummUnit As String, ByVal SummCategory As String, ByVal SummManufacturer As String, ByVal SummRack As String, ByVal SummSection As String, ByVal SummSummCountryOfOrigin As String, ByVal SummBatchCode As String, ByVal SummExpiryDate As Global.System.Nullable(Of Date), ByVal SummTaxClass As String, ByVal SummTaxPer As Global.System.Nullable(Of Decimal), ByVal SummQty As Global.System.Nullable(Of Decimal), ByVal SummRate As Global.System.Nullable(Of Decimal), ByVal SummDiscountPerPerItem As Global.System.Nullable(Of Decimal), ByVal SummDiscountAmtPerItem As Global.System.Nullable(Of Decimal), ByVal SummTaxableRatePerItem As Global.System.Nullable(Of Decimal), ByVal SummTaxRatePerItem As Global.System.Nullable(Of Decimal), ByVal SummTaxableRateWithTax As Global.System.Nullable(Of Decimal), ByVal SummSGSTPer As Global.System.Nullable(Of Decimal), ByVal SummSGSTAmt As Global.System.Nullable(Of Decimal), ByVal SummCGSTPer As Global.System.Nullable(Of Decimal), ByVal SummCGSTAmt As Global.System.Nullable(Of Decimal), ByVal SummIGSTPer As Global.System.Nullable(Of Decimal), ByVal SummIGSTAmt As Global.System.Nullable(Of Decimal), ByVal SummCessPer As Global.System.Nullable(Of Decimal), ByVal SummCessAmt As Global.System.Nullable(Of Decimal), ByVal SummGrandTotal As Global.System.Nullable(Of Decimal), ByVal SummDiscountTotal As Global.System.Nullable(Of Decimal), ByVal SummTaxableTotal As Global.System.Nullable(Of Decimal), ByVal SummTaxTotal As Global.System.Nullable(Of Decimal), ByVal SummNetTotal As Global.System.Nullable(Of Decimal), ByVal SummLineDescription As String, ByVal SummImportingStatus As String, ByVal SummCostRate As Global.System.Nullable(Of Decimal), ByVal SummProfitPerqty As Global.System.Nullable(Of Decimal), ByVal SummProfitTotal As Global.System.Nullable(Of Decimal), ByVal Original_SMTID As Integer, ByVal Original_SummDate As Global.System.Nullable(Of Date), ByVal Original_SummBranch As String, ByVal Original_SummVoucher As String, ByVal Original_SummVoucherType As String, ByVal Original_SummInvNo As Global.System.Nullable(Of Integer), ByVal Original_SummParty As String, ByVal Original_SummTaxNo As String, ByVal Original_SummPriceList As String, ByVal Original_SummEmployee As String, ByVal Original_SummMOP As String, ByVal Original_SummUser As String, ByVal Original_SummItemName As String, ByVal Original_SummItemOthLang As String, ByVal Original_SummItemCode As String, ByVal Original_SummBarcode As String, ByVal Original_SummModeOfItem As String, ByVal Original_SummUnit As String, ByVal Original_SummCategory As String, ByVal Original_SummManufacturer As String, ByVal Original_SummRack As String, ByVal Original_SummSection As String, ByVal Original_SummSummCountryOfOrigin As String, ByVal Original_SummBatchCode As String, ByVal Original_SummExpiryDate As Global.System.Nullable(Of Date), ByVal Original_SummTaxClass As String, ByVal Original_SummTaxPer As Global.System.Nullable(Of Decimal), ByVal Original_SummQty As Global.System.Nullable(Of Decimal), ByVal Original_SummRate As Global.System.Nullable(Of Decimal), ByVal Original_SummDiscountPerPerItem As Global.System.Nullable(Of Decimal), ByVal Original_SummDiscountAmtPerItem As Global.System.Nullable(Of Decimal), ByVal Original_SummTaxableRatePerItem As Global.System.Nullable(Of Decimal), ByVal Original_SummTaxRatePerItem As Global.System.Nullable(Of Decimal), ByVal Original_SummTaxableRateWithTax As Global.System.Nullable(Of Decimal), ByVal Original_SummSGSTPer As Global.System.Nullable(Of Decimal), ByVal Original_SummSGSTAmt As Global.System.Nullable(Of Decimal), ByVal Original_SummCGSTPer As Global.System.Nullable(Of Decimal), ByVal Original_SummCGSTAmt As Global.System.Nullable(Of Decimal), ByVal Original_SummIGSTPer As Global.System.Nullable(Of Decimal), ByVal Original_SummIGSTAmt As Global.System.Nullable(Of Decimal), ByVal Original_SummCessPer As Global.System.Nullable(Of Decimal), ByVal Original_SummCessAmt As Global.System.Nullable(Of Decimal), ByVal Original_SummGrandTotal As Global.System.Nullable(Of Decimal), ByVal Original_SummDiscountTotal As Global.System.Nullable(Of Decimal), ByVal Original_SummTaxableTotal As Global.System.Nullable(Of Decimal), ByVal Original_SummTaxTotal As Global.System.Nullable(Of Decimal), ByVal Original_SummNetTotal As Global.System.Nullable(Of Decimal), ByVal Original_SummImportingStatus As String, ByVal Original_SummCostRate As Global.System.Nullable(Of Decimal), ByVal Original_SummProfitPerqty As Global.System.Nullable(Of Decimal), ByVal Original_SummProfitTotal As Global.System.Nullable(Of Decimal), ByVal SMTID As Integer) As Integer
            If (SummDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SummDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SummBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SummBranch,String)
            End If
            If (SummVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SummVoucher,String)
            End If
            If (SummVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SummVoucherType,String)
            End If
            If (SummInvNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SummInvNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SummParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SummParty,String)
            End If
            If (SummTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SummTaxNo,String)
            End If
            If (SummReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SummReference,String)
            End If
            If (SummPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SummPriceList,String)
            End If
            If (SummEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SummEmployee,String)
            End If
            If (SummMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SummMOP,String)
            End If
            If (SummUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SummUser,String)
            End If
            If (SummItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SummItemName,String)
            End If
            If (SummItemOthLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SummItemOthLang,String)
            End If
            If (SummItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SummItemCode,String)
            End If
            If (SummBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SummBarcode,String)
            End If
            If (SummModeOfItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SummModeOfItem,String)
            End If
            If (SummUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SummUnit,String)
            End If
            If (SummCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SummCategory,String)
            End If
            If (SummManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SummManufacturer,String)
            End If
            If (SummRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SummRack,String)
            End If
            If (SummSection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(SummSection,String)
            End If
            If (SummSummCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SummSummCountryOfOrigin,String)
            End If
            If (SummBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(SummBatchCode,String)
            End If
            If (SummExpiryDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SummExpiryDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SummTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SummTaxClass,String)
            End If
            If (SummTaxPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SummTaxPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (SummQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SummQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (SummRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SummRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (SummDiscountPerPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SummDiscountPerPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SummDiscountAmtPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SummDiscountAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SummTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SummTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SummTaxRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SummTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SummTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(SummTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SummSGSTPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(SummSGSTPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SummSGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(SummSGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SummCGSTPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(SummCGSTPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SummCGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(SummCGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (SummIGSTPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(SummIGSTPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (SummIGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(SummIGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SummCessPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(SummCessPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (SummCessAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SummCessAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SummGrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SummGrandTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SummDiscountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SummDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SummTaxableTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SummTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SummTaxTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SummTaxTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SummNetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SummNetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SummLineDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SummLineDescription,String)
            End If
            If (SummImportingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SummImportingStatus,String)
            End If
            If (SummCostRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(SummCostRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (SummProfitPerqty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(SummProfitPerqty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (SummProfitTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(SummProfitTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_SMTID,Integer)
            If (Original_SummDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_SummDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_SummBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_SummBranch,String)
            End If
            If (Original_SummVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_SummVoucher,String)
            End If
            If (Original_SummVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_SummVoucherType,String)
            End If
            If (Original_SummInvNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_SummInvNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_SummParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_SummParty,String)
            End If
            If (Original_SummTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_SummTaxNo,String)
            End If
            If (Original_SummPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_SummPriceList,String)
            End If
            If (Original_SummEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_SummEmployee,String)
            End If
            If (Original_SummMOP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_SummMOP,String)
            End If
            If (Original_SummUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_SummUser,String)
            End If
            If (Original_SummItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_SummItemName,String)
            End If
            If (Original_SummItemOthLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_SummItemOthLang,String)
            End If
            If (Original_SummItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SummItemCode,String)
            End If
            If (Original_SummBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_SummBarcode,String)
            End If
            If (Original_SummModeOfItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_SummModeOfItem,String)
            End If
            If (Original_SummUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_SummUnit,String)
            End If
            If (Original_SummCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_SummCategory,String)
            End If
            If (Original_SummManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_SummManufacturer,String)
            End If
            If (Original_SummRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_SummRack,String)
            End If
            If (Original_SummSection Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_SummSection,String)
            End If
            If (Original_SummSummCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_SummSummCountryOfOrigin,String)
            End If
            If (Original_SummBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_SummBatchCode,String)
            End If
            If (Original_SummExpiryDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_SummExpiryDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_SummTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_SummTaxClass,String)
            End If
            If (Original_SummTaxPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_SummTaxPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_SummQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_SummQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_SummRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_SummRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_SummDiscountPerPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_SummDiscountPerPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_SummDiscountAmtPerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_SummDiscountAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_SummTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_SummTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_SummTaxRatePerItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_SummTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_SummTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_SummTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_SummSGSTPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_SummSGSTPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_SummSGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_SummSGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_SummCGSTPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_SummCGSTPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_SummCGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_SummCGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_SummIGSTPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_SummIGSTPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_SummIGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_SummIGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_SummCessPer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_SummCessPer.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_SummCessAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_SummCessAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_SummGrandTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_SummGrandTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_SummDiscountTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_SummDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_SummTaxableTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_SummTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_SummTaxTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_SummTaxTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_SummNetTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_SummNetTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_SummImportingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_SummImportingStatus,String)
            End If
            If (Original_SummCostRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_SummCostRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_SummProfitPerqty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_SummProfitPerqty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_SummProfitTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_SummProfitTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(SMTID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
