Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionSingleTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal MSVoucherName As String,  _
                    ByVal MSVoucherType As String,  _
                    ByVal MSInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal MSParyt As String,  _
                    ByVal MSTaxNo As String,  _
                    ByVal MSReference As String,  _
                    ByVal MSDate As Global.System.Nullable(Of Date),  _
                    ByVal MSTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal MSPriceList As String,  _
                    ByVal MSEmployee As String,  _
                    ByVal MSUser As String,  _
                    ByVal MSBranch As String,  _
                    ByVal MSTotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MSSgstTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCgstTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSIgstTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCessTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSTaxableAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSProfitTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSModeOfPayment As String,  _
                    ByVal MSMOPCashAccount As String,  _
                    ByVal MSMOPCashAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSMOPBankAccount As String,  _
                    ByVal MSMOPBankAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSMOPCreditAccount As String,  _
                    ByVal MSMOPCreditAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSExtraAccounts As Global.System.Nullable(Of Decimal),  _
                    ByVal MSExtraAccDetails As String,  _
                    ByVal MSNarration As String,  _
                    ByVal MSImportingStatus As String,  _
                    ByVal MSAmtInwords As String,  _
                    ByVal MSCollectedAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSBalanceAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSExtraAccAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSNetMinExtraAcc As Global.System.Nullable(Of Decimal),  _
                    ByVal MSDestinationBranch As String,  _
                    ByVal MSTransactionBranch As String,  _
                    ByVal MSProcessStatus As String,  _
                    ByVal MSStkLocation As String,  _
                    ByVal MSStkDestLocation As String,  _
                    ByVal MSRoud As Global.System.Nullable(Of Decimal),  _
                    ByVal MSRoudSymbol As String,  _
                    ByVal MSProjectRef As String,  _
                    ByVal MSArea As String,  _
                    ByVal MSTotalCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MSTAXCatShortNo As String,  _
                    ByVal MSDateTime As String,  _
                    ByVal MSGSTBusinessType As String,  _
                    ByVal MSGSTTransactonType As String,  _
                    ByVal MSPartyState As String,  _
                    ByVal MSPartyStateCode As String,  _
                    ByVal MSConvCurrencyNM As String,  _
                    ByVal MSConvCurrencyRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MSConvDiscTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSConvInwords As String,  _
                    ByVal MSConvNetPriceTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSConvNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSConvPriceTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MSConvTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MDueDate As Global.System.Nullable(Of Date),  _
                    ByVal MSRef1 As String,  _
                    ByVal MSRef10 As String,  _
                    ByVal MSRef2 As String,  _
                    ByVal MSRef3 As String,  _
                    ByVal MSRef4 As String,  _
                    ByVal MSRef5 As String,  _
                    ByVal MSRef6 As String,  _
                    ByVal MSRef7 As String,  _
                    ByVal MSRef8 As String,  _
                    ByVal MSRef9 As String,  _
                    ByVal MSNonTaxableValue As Global.System.Nullable(Of Decimal),  _
                    ByVal MSPartyAddress As String,  _
                    ByVal MSPartyMob As String,  _
                    ByVal MSOrderType As String,  _
                    ByVal MSOrderRef As String,  _
                    ByVal MSProfitPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MSShift As String,  _
                    ByVal MSFreeAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSFreeQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MSOrderID As String,  _
                    ByVal MSTaxCalculationMode As String,  _
                    ByVal MSCustomsBillAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsCIFValue As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsCurrency As String,  _
                    ByVal MSCustomsDate As Global.System.Nullable(Of Date),  _
                    ByVal MSCustomsDefinite As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsDocNo As String,  _
                    ByVal MSCustomsDuty As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsOtherCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsTaxable As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsVAT As Global.System.Nullable(Of Decimal),  _
                    ByVal MSCustomsMOP As String,  _
                    ByVal MSTotalAverageCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MSTotalLandingCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MSTotalLastCost As Global.System.Nullable(Of Decimal),  _
                    ByVal MSWIPRef As String,  _
                    ByVal MSEmployeeMob As String,  _
                    ByVal MSRefImage1() As Byte,  _
                    ByVal MSRefImage2() As Byte,  _
                    ByVal MSRefImage3() As Byte,  _
                    ByVal MSRefImage4() As Byte,  _
                    ByVal MSRefImage5() As Byte,  _
                    ByVal MSRefImage6() As Byte,  _
                    ByVal MSRefImageURL1 As String,  _
                    ByVal MSRefImageURL2 As String,  _
                    ByVal MSRefImageURL3 As String,  _
                    ByVal MSRefImageURL4 As String,  _
                    ByVal MSRefImageURL5 As String,  _
                    ByVal MSRefImageURL6 As String,  _
                    ByVal IsOpenVoucher As String,  _
                    ByVal OpenVoucherPCName As String) As Integer
            If (MSVoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(MSVoucherName,String)
            End If
            If (MSVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MSVoucherType,String)
            End If
            If (MSInvNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MSInvNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MSParyt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MSParyt,String)
            End If
            If (MSTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MSTaxNo,String)
            End If
            If (MSReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MSReference,String)
            End If
            If (MSDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MSDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MSTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MSTime.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MSPriceList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MSPriceList,String)
            End If
            If (MSEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MSEmployee,String)
            End If
            If (MSUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MSUser,String)
            End If
            If (MSBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MSBranch,String)
            End If
            If (MSTotalQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MSTotalQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MSSgstTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MSSgstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MSCgstTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MSCgstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MSIgstTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MSIgstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MSCessTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MSCessTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MSGrandTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MSGrandTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MSDiscountTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MSDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MSTaxableAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MSTaxableAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MSTaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MSTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MSNetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MSNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MSProfitTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MSProfitTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MSModeOfPayment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MSModeOfPayment,String)
            End If
            If (MSMOPCashAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MSMOPCashAccount,String)
            End If
            If (MSMOPCashAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MSMOPCashAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MSMOPBankAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MSMOPBankAccount,String)
            End If
            If (MSMOPBankAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MSMOPBankAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MSMOPCreditAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MSMOPCreditAccount,String)
            End If
            If (MSMOPCreditAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MSMOPCreditAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccounts.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MSExtraAccounts.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MSExtraAccDetails,String)
            End If
            If (MSNarration Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MSNarration,String)
            End If
            If (MSImportingStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MSImportingStatus,String)
            End If
            If (MSAmtInwords Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MSAmtInwords,String)
            End If
            If (MSCollectedAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(MSCollectedAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MSBalanceAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MSBalanceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MSExtraAccAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MSNetMinExtraAcc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(MSNetMinExtraAcc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MSDestinationBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MSDestinationBranch,String)
            End If
            If (MSTransactionBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MSTransactionBranch,String)
            End If
            If (MSProcessStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MSProcessStatus,String)
            End If
            If (MSStkLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MSStkLocation,String)
            End If
            If (MSStkDestLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MSStkDestLocation,String)
            End If
            If (MSRoud.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MSRoud.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MSRoudSymbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MSRoudSymbol,String)
            End If
            If (MSProjectRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(MSProjectRef,String)
            End If
            If (MSArea Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MSArea,String)
            End If
            If (MSTotalCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MSTotalCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MSTAXCatShortNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MSTAXCatShortNo,String)
            End If
            If (MSDateTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MSDateTime,String)
            End If
            If (MSGSTBusinessType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MSGSTBusinessType,String)
            End If
            If (MSGSTTransactonType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(MSGSTTransactonType,String)
            End If
            If (MSPartyState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(MSPartyState,String)
            End If
            If (MSPartyStateCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(MSPartyStateCode,String)
            End If
            If (MSConvCurrencyNM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(MSConvCurrencyNM,String)
            End If
            If (MSConvCurrencyRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(MSConvCurrencyRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (MSConvDiscTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(MSConvDiscTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (MSConvInwords Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(MSConvInwords,String)
            End If
            If (MSConvNetPriceTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(MSConvNetPriceTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (MSConvNetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(MSConvNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MSConvPriceTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(MSConvPriceTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (MSConvTaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(MSConvTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (MDueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(MDueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (MSRef1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(MSRef1,String)
            End If
            If (MSRef10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(MSRef10,String)
            End If
            If (MSRef2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(MSRef2,String)
            End If
            If (MSRef3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(MSRef3,String)
            End If
            If (MSRef4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(MSRef4,String)
            End If
            If (MSRef5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(MSRef5,String)
            End If
            If (MSRef6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(MSRef6,String)
            End If
            If (MSRef7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(MSRef7,String)
            End If
            If (MSRef8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(MSRef8,String)
            End If
            If (MSRef9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(MSRef9,String)
            End If
            If (MSNonTaxableValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(MSNonTaxableValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (MSPartyAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(MSPartyAddress,String)
            End If
            If (MSPartyMob Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(MSPartyMob,String)
            End If
            If (MSOrderType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(MSOrderType,String)
            End If
            If (MSOrderRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(MSOrderRef,String)
            End If
            If (MSProfitPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(MSProfitPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (MSShift Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(MSShift,String)
            End If
            If (MSFreeAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(MSFreeAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (MSFreeQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(MSFreeQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (MSOrderID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(MSOrderID,String)
            End If
            If (MSTaxCalculationMode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(MSTaxCalculationMode,String)
            End If
            If (MSCustomsBillAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(MSCustomsBillAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsCIFValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(MSCustomsCIFValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsCurrency Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(MSCustomsCurrency,String)
            End If
            If (MSCustomsDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(MSCustomsDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsDefinite.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(MSCustomsDefinite.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsDocNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(MSCustomsDocNo,String)
            End If
            If (MSCustomsDuty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(MSCustomsDuty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsOtherCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(MSCustomsOtherCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsTaxable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(MSCustomsTaxable.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsVAT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(MSCustomsVAT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (MSCustomsMOP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(MSCustomsMOP,String)
            End If
            If (MSTotalAverageCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(MSTotalAverageCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (MSTotalLandingCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(MSTotalLandingCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (MSTotalLastCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(MSTotalLastCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (MSWIPRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(MSWIPRef,String)
            End If
            If (MSEmployeeMob Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(MSEmployeeMob,String)
            End If
            If (MSRefImage1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(MSRefImage1,Byte())
            End If
            If (MSRefImage2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(MSRefImage2,Byte())
            End If
            If (MSRefImage3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(MSRefImage3,Byte())
            End If
            If (MSRefImage4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(MSRefImage4,Byte())
            End If
            If (MSRefImage5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(MSRefImage5,Byte())
            End If
            If (MSRefImage6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(MSRefImage6,Byte())
            End If
            If (MSRefImageURL1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(MSRefImageURL1,String)
            End If
            If (MSRefImageURL2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(MSRefImageURL2,String)
            End If
            If (MSRefImageURL3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(MSRefImageURL3,String)
            End If
            If (MSRefImageURL4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(MSRefImageURL4,String)
            End If
            If (MSRefImageURL5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(MSRefImageURL5,String)
            End If
            If (MSRefImageURL6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(MSRefImageURL6,String)
            End If
            If (IsOpenVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(IsOpenVoucher,String)
            End If
            If (OpenVoucherPCName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(OpenVoucherPCName,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
